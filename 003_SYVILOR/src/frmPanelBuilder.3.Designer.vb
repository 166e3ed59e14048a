Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.mnuSave.Size = New System.Drawing.Size(179, 22)
        Me.mnuSave.Text = "&Save"
        Me.mnuSaveAs.Image = CType(resources.GetObject("mnuSaveAs.Image"), System.Drawing.Image)
        Me.mnuSaveAs.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(179, 22)
        Me.mnuSaveAs.Tag = "SaveAs"
        Me.mnuSaveAs.Text = "&Save As"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(176, 6)
        Me.mnuPrintPreview.Image = CType(resources.GetObject("mnuPrintPreview.Image"), System.Drawing.Image)
        Me.mnuPrintPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrintPreview.Name = "mnuPrintPreview"
        Me.mnuPrintPreview.Size = New System.Drawing.Size(179, 22)
        Me.mnuPrintPreview.Text = "Pre&view Panel Type "
        Me.mnuPrint.Image = CType(resources.GetObject("mnuPrint.Image"), System.Drawing.Image)
        Me.mnuPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPrint.Size = New System.Drawing.Size(179, 22)
        Me.mnuPrint.Text = "&Print"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(176, 6)
        Me.mnuClose.Image = CType(resources.GetObject("mnuClose.Image"), System.Drawing.Image)
        Me.mnuClose.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuClose.Size = New System.Drawing.Size(179, 22)
        Me.mnuClose.Tag = "Close"
        Me.mnuClose.Text = "&Close"
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPN, Me.ToolStripSeparator18, Me.mnuGraphic, Me.mnuStatusbar, Me.mnuOnTop, Me.mnuPath, Me.mnuShowTip})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.mnuView.Size = New System.Drawing.Size(44, 20)
        Me.mnuView.Text = "&View"
        Me.mnuPN.Image = CType(resources.GetObject("mnuPN.Image"), System.Drawing.Image)
        Me.mnuPN.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPN.Name = "mnuPN"
        Me.mnuPN.Size = New System.Drawing.Size(177, 22)
        Me.mnuPN.Text = "Part Num&ber"
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(174, 6)
        Me.mnuGraphic.Image = CType(resources.GetObject("mnuGraphic.Image"), System.Drawing.Image)
        Me.mnuGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuGraphic.Name = "mnuGraphic"
        Me.mnuGraphic.Size = New System.Drawing.Size(177, 22)
        Me.mnuGraphic.Tag = "Graph"
        Me.mnuGraphic.Text = "Graphic"
        Me.mnuStatusbar.Checked = True
        Me.mnuStatusbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuStatusbar.Image = CType(resources.GetObject("mnuStatusbar.Image"), System.Drawing.Image)
        Me.mnuStatusbar.Name = "mnuStatusbar"
        Me.mnuStatusbar.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuStatusbar.Size = New System.Drawing.Size(177, 22)
        Me.mnuStatusbar.Text = "Show Status Bar"
        Me.mnuOnTop.Image = CType(resources.GetObject("mnuOnTop.Image"), System.Drawing.Image)
        Me.mnuOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOnTop.Name = "mnuOnTop"
        Me.mnuOnTop.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.mnuOnTop.Size = New System.Drawing.Size(177, 22)
        Me.mnuOnTop.Text = "Always on Top"
        Me.mnuPath.Image = CType(resources.GetObject("mnuPath.Image"), System.Drawing.Image)
        Me.mnuPath.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPath.Name = "mnuPath"
        Me.mnuPath.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.mnuPath.Size = New System.Drawing.Size(177, 22)
        Me.mnuPath.Text = "Project Path"
        Me.mnuShowTip.Image = CType(resources.GetObject("mnuShowTip.Image"), System.Drawing.Image)
        Me.mnuShowTip.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuShowTip.Name = "mnuShowTip"
        Me.mnuShowTip.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.mnuShowTip.Size = New System.Drawing.Size(177, 22)
        Me.mnuShowTip.Tag = "Tip"
        Me.mnuShowTip.Text = "Tool Tip"
        Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFOptions, Me.mnuPanelOptions, Me.ToolStripSeparator4, Me.mnuRemoveTop, Me.mnuRemoveAll, Me.mnuClearAll, Me.ToolStripSeparator5, Me.mnuMatch, Me.mnuMatchOutToIn, Me.mnuProperties})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(61, 20)
        Me.mnuOptions.Text = "Options"
        Me.mnuSIFOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFTAG3, Me.ToolStripSeparator17, Me.mnuSIFTag4, Me.ToolStripSeparator3, Me.mnuSifSideLevel, Me.mnuSIFColor})
        Me.mnuSIFOptions.Image = CType(resources.GetObject("mnuSIFOptions.Image"), System.Drawing.Image)
        Me.mnuSIFOptions.Name = "mnuSIFOptions"
        Me.mnuSIFOptions.Size = New System.Drawing.Size(264, 22)
        Me.mnuSIFOptions.Text = "&SIF Options"
        Me.mnuSIFTAG3.Name = "mnuSIFTAG3"
        Me.mnuSIFTAG3.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuSIFTAG3.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFTAG3.Text = "SIF Tag3"
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(232, 6)
        Me.mnuSIFTag4.Checked = True
        Me.mnuSIFTag4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuSIFTag4.Name = "mnuSIFTag4"
        Me.mnuSIFTag4.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFTag4.Text = "T4= Panel Type Name"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(232, 6)
        Me.mnuSifSideLevel.Name = "mnuSifSideLevel"
        Me.mnuSifSideLevel.Size = New System.Drawing.Size(235, 22)
        Me.mnuSifSideLevel.Text = "SIF Tag5 = Type + Side + Level"
        Me.mnuSIFColor.Checked = True
        Me.mnuSIFColor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuSIFColor.Name = "mnuSIFColor"
        Me.mnuSIFColor.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFColor.Text = "SIF Tag5 = Color"
        Me.mnuPanelOptions.Image = CType(resources.GetObject("mnuPanelOptions.Image"), System.Drawing.Image)
        Me.mnuPanelOptions.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPanelOptions.Name = "mnuPanelOptions"
        Me.mnuPanelOptions.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuPanelOptions.Size = New System.Drawing.Size(264, 22)
        Me.mnuPanelOptions.Text = "&Panel Options"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(261, 6)
        Me.mnuRemoveTop.Image = CType(resources.GetObject("mnuRemoveTop.Image"), System.Drawing.Image)
        Me.mnuRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveTop.Name = "mnuRemoveTop"
        Me.mnuRemoveTop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuRemoveTop.Size = New System.Drawing.Size(264, 22)
        Me.mnuRemoveTop.Text = "Remove Top Add-On Frame"
        Me.mnuRemoveAll.Image = CType(resources.GetObject("mnuRemoveAll.Image"), System.Drawing.Image)
        Me.mnuRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveAll.Name = "mnuRemoveAll"
        Me.mnuRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuRemoveAll.Size = New System.Drawing.Size(264, 22)
        Me.mnuRemoveAll.Text = "Remove All Add-On Frame"
        Me.mnuClearAll.Image = CType(resources.GetObject("mnuClearAll.Image"), System.Drawing.Image)
        Me.mnuClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClearAll.Name = "mnuClearAll"
        Me.mnuClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuClearAll.Size = New System.Drawing.Size(264, 22)
        Me.mnuClearAll.Text = "Clear All Tiles"
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(261, 6)
        Me.mnuMatch.Image = CType(resources.GetObject("mnuMatch.Image"), System.Drawing.Image)
        Me.mnuMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMatch.Name = "mnuMatch"
        Me.mnuMatch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuMatch.Size = New System.Drawing.Size(264, 22)
        Me.mnuMatch.Text = "Match Inside to Outside"
        Me.mnuMatchOutToIn.Name = "mnuMatchOutToIn"
        Me.mnuMatchOutToIn.Size = New System.Drawing.Size(264, 22)
        Me.mnuMatchOutToIn.Text = "Match Outside to Inside"
        Me.mnuProperties.Image = CType(resources.GetObject("mnuProperties.Image"), System.Drawing.Image)
        Me.mnuProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuProperties.Name = "mnuProperties"
        Me.mnuProperties.Size = New System.Drawing.Size(264, 22)
        Me.mnuProperties.Text = "Properties"
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "&Help"
        Me.mnuAbout.Image = CType(resources.GetObject("mnuAbout.Image"), System.Drawing.Image)
        Me.mnuAbout.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(176, 22)
        Me.mnuAbout.Text = "&About PanelBuilder"
        Me.MnuToolBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnuToolBar.AutoSize = False
        Me.MnuToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.MnuToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNew, Me.btOpen, Me.btSave, Me.btSaveAs, Me.ToolStripSeparator13, Me.btPrint, Me.btPrintPreview, Me.ToolStripSeparator14, Me.btPN, Me.btGraphic, Me.btCatalogView, Me.ToolStripSeparator15, Me.btOnTop, Me.btStatus, Me.btToolTip, Me.ToolStripSeparator16, Me.btHelp, Me.btExit})
        Me.MnuToolBar.Location = New System.Drawing.Point(0, 25)
        Me.MnuToolBar.Name = "MnuToolBar"
        Me.MnuToolBar.Size = New System.Drawing.Size(844, 25)
        Me.MnuToolBar.TabIndex = 223
        Me.btNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btNew.Image = CType(resources.GetObject("btNew.Image"), System.Drawing.Image)
        Me.btNew.ImageTransparentColor = System.Drawing.Color.White
        Me.btNew.Name = "btNew"
        Me.btNew.Size = New System.Drawing.Size(23, 22)
        Me.btNew.Tag = "New"
        Me.btNew.ToolTipText = "New panel type"
        Me.btOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOpen.Image = CType(resources.GetObject("btOpen.Image"), System.Drawing.Image)
        Me.btOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.btOpen.Name = "btOpen"
        Me.btOpen.Size = New System.Drawing.Size(23, 22)
        Me.btOpen.Tag = "Open"
        Me.btOpen.ToolTipText = "Open panel type"
        Me.btSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSave.Image = CType(resources.GetObject("btSave.Image"), System.Drawing.Image)
        Me.btSave.ImageTransparentColor = System.Drawing.Color.White
        Me.btSave.Name = "btSave"
        Me.btSave.Size = New System.Drawing.Size(23, 22)
        Me.btSave.Tag = "Save"
        Me.btSave.ToolTipText = "Save panel type"
        Me.btSaveAs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSaveAs.Image = CType(resources.GetObject("btSaveAs.Image"), System.Drawing.Image)
        Me.btSaveAs.ImageTransparentColor = System.Drawing.Color.White
        Me.btSaveAs.Name = "btSaveAs"
        Me.btSaveAs.Size = New System.Drawing.Size(23, 22)
        Me.btSaveAs.Tag = "SaveAs"
        Me.btSaveAs.Text = "ToolStripButton1"
        Me.btSaveAs.ToolTipText = "Save As"
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        Me.btPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrint.Image = CType(resources.GetObject("btPrint.Image"), System.Drawing.Image)
        Me.btPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrint.Name = "btPrint"
        Me.btPrint.Size = New System.Drawing.Size(23, 22)
        Me.btPrint.Tag = "Print"
        Me.btPrint.ToolTipText = "Print.."
        Me.btPrintPreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrintPreview.Image = CType(resources.GetObject("btPrintPreview.Image"), System.Drawing.Image)
        Me.btPrintPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrintPreview.Name = "btPrintPreview"
        Me.btPrintPreview.Size = New System.Drawing.Size(23, 22)
        Me.btPrintPreview.Tag = "Preview"
        Me.btPrintPreview.ToolTipText = "Preview Panel Type "
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        Me.btPN.Checked = True
        Me.btPN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.btPN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPN.Image = CType(resources.GetObject("btPN.Image"), System.Drawing.Image)
        Me.btPN.ImageTransparentColor = System.Drawing.Color.White
        Me.btPN.Name = "btPN"
        Me.btPN.Size = New System.Drawing.Size(23, 22)
        Me.btPN.Tag = "PN"
        Me.btPN.ToolTipText = "Show Part Number"
        Me.btGraphic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btGraphic.Image = CType(resources.GetObject("btGraphic.Image"), System.Drawing.Image)
        Me.btGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.btGraphic.Name = "btGraphic"
        Me.btGraphic.Size = New System.Drawing.Size(23, 22)
        Me.btGraphic.Tag = "Graph"
        Me.btGraphic.ToolTipText = "Show Tile Graphic"
        Me.btCatalogView.Checked = True
        Me.btCatalogView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.btCatalogView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btCatalogView.Image = CType(resources.GetObject("btCatalogView.Image"), System.Drawing.Image)
        Me.btCatalogView.ImageTransparentColor = System.Drawing.Color.White
        Me.btCatalogView.Name = "btCatalogView"
        Me.btCatalogView.Size = New System.Drawing.Size(23, 22)
        Me.btCatalogView.Tag = "Catalog"
        Me.btCatalogView.ToolTipText = "Catalog View"
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        Me.btOnTop.Checked = True
        Me.btOnTop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.btOnTop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOnTop.Image = CType(resources.GetObject("btOnTop.Image"), System.Drawing.Image)
        Me.btOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.btOnTop.Name = "btOnTop"
        Me.btOnTop.Size = New System.Drawing.Size(23, 22)
        Me.btOnTop.Tag = "OnTop"
        Me.btOnTop.ToolTipText = "Always on Top"
        Me.btStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btStatus.Image = CType(resources.GetObject("btStatus.Image"), System.Drawing.Image)
        Me.btStatus.ImageTransparentColor = System.Drawing.Color.White
        Me.btStatus.Name = "btStatus"
        Me.btStatus.Size = New System.Drawing.Size(23, 22)
        Me.btStatus.Tag = "Status"
        Me.btStatus.ToolTipText = "Show Status Bar"
        Me.btToolTip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btToolTip.Image = CType(resources.GetObject("btToolTip.Image"), System.Drawing.Image)
        Me.btToolTip.ImageTransparentColor = System.Drawing.Color.White
        Me.btToolTip.Name = "btToolTip"
        Me.btToolTip.Size = New System.Drawing.Size(23, 22)
        Me.btToolTip.Tag = "Tip"
        Me.btToolTip.ToolTipText = "Tool Tips"
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        Me.btHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btHelp.Image = CType(resources.GetObject("btHelp.Image"), System.Drawing.Image)
        Me.btHelp.ImageTransparentColor = System.Drawing.Color.White
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(23, 22)
        Me.btHelp.Tag = "Help"
        Me.btHelp.ToolTipText = "About"
        Me.btExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btExit.Image = CType(resources.GetObject("btExit.Image"), System.Drawing.Image)
        Me.btExit.ImageTransparentColor = System.Drawing.Color.White
        Me.btExit.Name = "btExit"
        Me.btExit.Size = New System.Drawing.Size(23, 22)
        Me.btExit.Tag = "Exit"
        Me.btExit.ToolTipText = "Exit"
        Me.PanelTypeToolBar.AutoSize = False
        Me.PanelTypeToolBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelTypeToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.PanelTypeToolBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PanelTypeToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpenPanelType, Me.btnSavePanelType, Me.btnPreviewPanelType, Me.ToolStripButton1, Me.mnuDeleteType, Me.mnuRefreshType})
        Me.PanelTypeToolBar.Location = New System.Drawing.Point(0, 84)
        Me.PanelTypeToolBar.Name = "PanelTypeToolBar"
        Me.PanelTypeToolBar.Size = New System.Drawing.Size(162, 22)
        Me.PanelTypeToolBar.TabIndex = 221
        Me.btnOpenPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOpenPanelType.Image = CType(resources.GetObject("btnOpenPanelType.Image"), System.Drawing.Image)
        Me.btnOpenPanelType.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnOpenPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnOpenPanelType.Name = "btnOpenPanelType"
        Me.btnOpenPanelType.Size = New System.Drawing.Size(23, 19)
        Me.btnOpenPanelType.Tag = "Open"
        Me.btnOpenPanelType.ToolTipText = "Open selected panel type"
        Me.btnSavePanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSavePanelType.Image = CType(resources.GetObject("btnSavePanelType.Image"), System.Drawing.Image)
        Me.btnSavePanelType.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSavePanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnSavePanelType.Name = "btnSavePanelType"
        Me.btnSavePanelType.Size = New System.Drawing.Size(23, 19)
        Me.btnSavePanelType.Tag = "Save"
        Me.btnSavePanelType.ToolTipText = "Save panel type"
        Me.btnPreviewPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPreviewPanelType.Image = CType(resources.GetObject("btnPreviewPanelType.Image"), System.Drawing.Image)
        Me.btnPreviewPanelType.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnPreviewPanelType.Name = "btnPreviewPanelType"
        Me.btnPreviewPanelType.Size = New System.Drawing.Size(23, 19)
        Me.btnPreviewPanelType.Tag = "Preview"
        Me.btnPreviewPanelType.ToolTipText = "Preview Panel Type(s)"
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 19)
        Me.ToolStripButton1.Tag = "Select"
        Me.ToolStripButton1.ToolTipText = "Select all panel types"
        Me.mnuDeleteType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuDeleteType.Image = CType(resources.GetObject("mnuDeleteType.Image"), System.Drawing.Image)
        Me.mnuDeleteType.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuDeleteType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteType.Name = "mnuDeleteType"
        Me.mnuDeleteType.Size = New System.Drawing.Size(23, 19)
        Me.mnuDeleteType.Tag = "Delete"
        Me.mnuDeleteType.ToolTipText = "Delete selected panel type(s)"
        Me.mnuRefreshType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuRefreshType.Image = CType(resources.GetObject("mnuRefreshType.Image"), System.Drawing.Image)
        Me.mnuRefreshType.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuRefreshType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefreshType.Name = "mnuRefreshType"
        Me.mnuRefreshType.Size = New System.Drawing.Size(23, 19)
        Me.mnuRefreshType.Tag = "Refresh"
        Me.pnlGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGroup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGroup.Controls.Add(Me.TabG_16)
        Me.pnlGroup.Controls.Add(Me.TabG_15)
        Me.pnlGroup.Controls.Add(Me.FlowLayoutPanel1)
        Me.pnlGroup.Controls.Add(Me.TabG_13)
        Me.pnlGroup.Controls.Add(Me.TabG_2)
        Me.pnlGroup.Controls.Add(Me.TabG_1)
        Me.pnlGroup.Controls.Add(Me.TabG_9)
        Me.pnlGroup.Controls.Add(Me.TabG_6)
        Me.pnlGroup.Controls.Add(Me.TabG_5)
        Me.pnlGroup.Controls.Add(Me.TabG_8)
        Me.pnlGroup.Controls.Add(Me.TabG_3)
        Me.pnlGroup.Controls.Add(Me.pnlDesign)
        Me.pnlGroup.Controls.Add(Me.Label1)
        Me.pnlGroup.Controls.Add(Me.TabG_12)
        Me.pnlGroup.Controls.Add(Me.TabG_4)
        Me.pnlGroup.Controls.Add(Me.TabG_10)
        Me.pnlGroup.Controls.Add(Me.TabG_7)
        Me.pnlGroup.Controls.Add(Me.TabG_14)
        Me.pnlGroup.Controls.Add(Me.Tab_Page9)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Controls.Add(Me.tab_Page16)
        Me.pnlGroup.Controls.Add(Me.Tab_Page11)
        Me.pnlGroup.Controls.Add(Me.Tab_Page12)
        Me.pnlGroup.Controls.Add(Me.TabG_11)
        Me.pnlGroup.Controls.Add(Me.Tab_Page13)
        Me.pnlGroup.Controls.Add(Me.Tab_Page14)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Controls.Add(Me.Tab_Page4)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Controls.Add(Me.Tab_Page15)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Controls.Add(Me.Tab_Page10)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 53)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(844, 372)
        Me.pnlGroup.TabIndex = 225
        Me.TabG_16.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_16.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_16.BackgroundImage = CType(resources.GetObject("TabG_16.BackgroundImage"), System.Drawing.Image)
        Me.TabG_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_16.Enabled = False
        Me.TabG_16.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_16.FlatAppearance.BorderSize = 2
        Me.TabG_16.Location = New System.Drawing.Point(640, 302)
        Me.TabG_16.Name = "TabG_16"
        Me.TabG_16.Size = New System.Drawing.Size(30, 60)
        Me.TabG_16.TabIndex = 106
        Me.TabG_16.Tag = "16"
        Me.ToolTip.SetToolTip(Me.TabG_16, "Privacy Door")
        Me.TabG_16.UseVisualStyleBackColor = False
        Me.TabG_16.Visible = False
        Me.TabG_15.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_15.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_15.BackgroundImage = CType(resources.GetObject("TabG_15.BackgroundImage"), System.Drawing.Image)
        Me.TabG_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_15.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_15.FlatAppearance.BorderSize = 2
        Me.TabG_15.Location = New System.Drawing.Point(640, 156)
        Me.TabG_15.Name = "TabG_15"
        Me.TabG_15.Size = New System.Drawing.Size(30, 60)
        Me.TabG_15.TabIndex = 104
        Me.TabG_15.Tag = "15"
        Me.ToolTip.SetToolTip(Me.TabG_15, "Stacking Frame")
        Me.TabG_15.UseVisualStyleBackColor = False
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Controls.Add(Me.Label20)
        Me.FlowLayoutPanel1.Controls.Add(Me.cboTypes)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label21)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtPanelTypeDescription)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelTypeToolBar)
        Me.FlowLayoutPanel1.Controls.Add(Me.C1DockingTab)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(675, 1)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(164, 366)
        Me.FlowLayoutPanel1.TabIndex = 88
        Me.Label20.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label20.Location = New System.Drawing.Point(3, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(157, 15)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Panel Type Name"
        Me.cboTypes.FormattingEnabled = True
        Me.cboTypes.Location = New System.Drawing.Point(3, 18)
        Me.cboTypes.MaxLength = 20
        Me.cboTypes.Name = "cboTypes"
        Me.cboTypes.Size = New System.Drawing.Size(157, 21)
        Me.cboTypes.TabIndex = 1
        Me.cboTypes.TabStop = False
        Me.Label21.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label21.Location = New System.Drawing.Point(3, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(157, 16)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Panel Type Description"
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(3, 61)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(157, 20)
        Me.txtPanelTypeDescription.TabIndex = 4
        Me.C1DockingTab.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.C1DockingTab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab.Controls.Add(Me.c1dtpPanelTypes)
        Me.C1DockingTab.Controls.Add(Me.c1dtpProperties)
        Me.C1DockingTab.Indent = 2
        Me.C1DockingTab.Location = New System.Drawing.Point(3, 109)
        Me.C1DockingTab.Name = "C1DockingTab"
        Me.C1DockingTab.Padding = New System.Drawing.Point(3, 0)
        Me.C1DockingTab.SelectedTabBold = True
        Me.C1DockingTab.Size = New System.Drawing.Size(157, 249)
        Me.C1DockingTab.TabIndex = 90
        Me.C1DockingTab.TabSizeMode = C1.Win.C1Command.TabSizeModeEnum.Fit
        Me.C1DockingTab.TabsSpacing = 5
        Me.C1DockingTab.TabStyle = C1.Win.C1Command.TabStyleEnum.Office2007
        Me.C1DockingTab.VisualStyle = C1.Win.C1Command.VisualStyle.Office2010Blue
        Me.C1DockingTab.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2010Blue
        Me.c1dtpPanelTypes.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.c1dtpPanelTypes.Controls.Add(Me.lstTypesList)
        Me.c1dtpPanelTypes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1dtpPanelTypes.Location = New System.Drawing.Point(0, 0)
        Me.c1dtpPanelTypes.Name = "c1dtpPanelTypes"
        Me.c1dtpPanelTypes.Size = New System.Drawing.Size(157, 231)
        Me.c1dtpPanelTypes.TabBackColor = System.Drawing.Color.Silver
        Me.c1dtpPanelTypes.TabBackColorSelected = System.Drawing.Color.Lime
        Me.c1dtpPanelTypes.TabForeColor = System.Drawing.Color.Black
        Me.c1dtpPanelTypes.TabForeColorSelected = System.Drawing.SystemColors.ControlText
        Me.c1dtpPanelTypes.TabIndex = 0
        Me.c1dtpPanelTypes.Text = "Panel Types"
        Me.lstTypesList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstTypesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesList.FormattingEnabled = True
        Me.lstTypesList.Location = New System.Drawing.Point(0, 0)
        Me.lstTypesList.Name = "lstTypesList"
        Me.lstTypesList.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesList.Size = New System.Drawing.Size(157, 223)
        Me.lstTypesList.TabIndex = 2
        Me.lstTypesList.TabStop = False
        Me.c1dtpProperties.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.c1dtpProperties.Controls.Add(Me.ToptrimPropertyGrid)
        Me.c1dtpProperties.Controls.Add(Me.lblProperties)
        Me.c1dtpProperties.Controls.Add(Me.ElementPropertyGrid)
        Me.c1dtpProperties.Controls.Add(Me.PanelPropertyGrid)
        Me.c1dtpProperties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1dtpProperties.Location = New System.Drawing.Point(0, 0)
        Me.c1dtpProperties.Name = "c1dtpProperties"
        Me.c1dtpProperties.Size = New System.Drawing.Size(157, 231)
        Me.c1dtpProperties.TabBackColor = System.Drawing.Color.Silver
        Me.c1dtpProperties.TabBackColorSelected = System.Drawing.Color.Lime
        Me.c1dtpProperties.TabForeColor = System.Drawing.Color.Black
        Me.c1dtpProperties.TabIndex = 1
        Me.c1dtpProperties.Text = "Properties"
        Me.ToptrimPropertyGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ToptrimPropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToptrimPropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToptrimPropertyGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToptrimPropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.ToptrimPropertyGrid.Location = New System.Drawing.Point(0, 16)
        Me.ToptrimPropertyGrid.Name = "ToptrimPropertyGrid"
        Me.ToptrimPropertyGrid.Size = New System.Drawing.Size(157, 215)
        Me.ToptrimPropertyGrid.TabIndex = 216
        Me.ToptrimPropertyGrid.ToolbarVisible = False
        Me.ToptrimPropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.lblProperties.BackColor = System.Drawing.Color.DimGray
        Me.lblProperties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProperties.ForeColor = System.Drawing.Color.White
        Me.lblProperties.Location = New System.Drawing.Point(0, 0)
        Me.lblProperties.Name = "lblProperties"
        Me.lblProperties.Size = New System.Drawing.Size(157, 16)
        Me.lblProperties.TabIndex = 4
        Me.lblProperties.Text = "Panel Properties:"
        Me.lblProperties.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ElementPropertyGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ElementPropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ElementPropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ElementPropertyGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementPropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.ElementPropertyGrid.Location = New System.Drawing.Point(0, 16)
        Me.ElementPropertyGrid.Name = "ElementPropertyGrid"
        Me.ElementPropertyGrid.Size = New System.Drawing.Size(157, 215)
        Me.ElementPropertyGrid.TabIndex = 215
        Me.ElementPropertyGrid.ToolbarVisible = False
        Me.ElementPropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.PanelPropertyGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelPropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelPropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelPropertyGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelPropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.PanelPropertyGrid.Location = New System.Drawing.Point(0, 16)
        Me.PanelPropertyGrid.Name = "PanelPropertyGrid"
        Me.PanelPropertyGrid.Size = New System.Drawing.Size(157, 215)
        Me.PanelPropertyGrid.TabIndex = 1
        Me.PanelPropertyGrid.ToolbarVisible = False
        Me.PanelPropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.TabG_13.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_13.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_13.BackgroundImage = CType(resources.GetObject("TabG_13.BackgroundImage"), System.Drawing.Image)
        Me.TabG_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_13.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_13.FlatAppearance.BorderSize = 2
        Me.TabG_13.Location = New System.Drawing.Point(620, 0)
        Me.TabG_13.Name = "TabG_13"
        Me.TabG_13.Size = New System.Drawing.Size(50, 28)
        Me.TabG_13.TabIndex = 61
        Me.TabG_13.Tag = "13"
        Me.ToolTip.SetToolTip(Me.TabG_13, "Off-Module Tile")
        Me.TabG_13.UseVisualStyleBackColor = False
        Me.TabG_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_2.BackgroundImage = CType(resources.GetObject("TabG_2.BackgroundImage"), System.Drawing.Image)
        Me.TabG_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_2.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_2.FlatAppearance.BorderSize = 2
        Me.TabG_2.Location = New System.Drawing.Point(570, 0)
        Me.TabG_2.Name = "TabG_2"
        Me.TabG_2.Size = New System.Drawing.Size(50, 28)
        Me.TabG_2.TabIndex = 44
        Me.TabG_2.Tag = "2"
        Me.ToolTip.SetToolTip(Me.TabG_2, "Rail Tile")
        Me.TabG_2.UseVisualStyleBackColor = True
        Me.TabG_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_1.BackgroundImage = CType(resources.GetObject("TabG_1.BackgroundImage"), System.Drawing.Image)
        Me.TabG_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_1.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_1.FlatAppearance.BorderSize = 2
        Me.TabG_1.Location = New System.Drawing.Point(370, 0)
        Me.TabG_1.Name = "TabG_1"
        Me.TabG_1.Size = New System.Drawing.Size(50, 28)
        Me.TabG_1.TabIndex = 3
        Me.TabG_1.Tag = "1"
        Me.ToolTip.SetToolTip(Me.TabG_1, "Horizontal Tackable Fabric Tile")
        Me.TabG_1.UseVisualStyleBackColor = True
        Me.TabG_9.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_9.BackgroundImage = CType(resources.GetObject("TabG_9.BackgroundImage"), System.Drawing.Image)
        Me.TabG_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_9.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_9.FlatAppearance.BorderSize = 2
        Me.TabG_9.Location = New System.Drawing.Point(420, 0)
        Me.TabG_9.Name = "TabG_9"
        Me.TabG_9.Size = New System.Drawing.Size(50, 28)
        Me.TabG_9.TabIndex = 42
        Me.TabG_9.Tag = "9"
        Me.ToolTip.SetToolTip(Me.TabG_9, "Tackable Fabric Tile")
        Me.TabG_9.UseVisualStyleBackColor = True
        Me.TabG_6.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_6.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_6.BackgroundImage = CType(resources.GetObject("TabG_6.BackgroundImage"), System.Drawing.Image)
        Me.TabG_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_6.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_6.FlatAppearance.BorderSize = 2
        Me.TabG_6.Location = New System.Drawing.Point(640, 229)
        Me.TabG_6.Name = "TabG_6"
        Me.TabG_6.Size = New System.Drawing.Size(30, 60)
        Me.TabG_6.TabIndex = 31
        Me.TabG_6.Tag = "6"
        Me.ToolTip.SetToolTip(Me.TabG_6, "Stacking Window/Screen")
        Me.TabG_6.UseVisualStyleBackColor = False
        Me.TabG_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_5.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_5.BackgroundImage = CType(resources.GetObject("TabG_5.BackgroundImage"), System.Drawing.Image)
        Me.TabG_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_5.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_5.FlatAppearance.BorderSize = 2
        Me.TabG_5.Location = New System.Drawing.Point(640, 83)
        Me.TabG_5.Name = "TabG_5"
        Me.TabG_5.Size = New System.Drawing.Size(30, 60)
        Me.TabG_5.TabIndex = 14
        Me.TabG_5.Tag = "5"
        Me.ToolTip.SetToolTip(Me.TabG_5, "Base Frame")
        Me.TabG_5.UseVisualStyleBackColor = False
        Me.TabG_8.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_8.BackgroundImage = CType(resources.GetObject("TabG_8.BackgroundImage"), System.Drawing.Image)
        Me.TabG_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_8.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_8.FlatAppearance.BorderSize = 2
        Me.TabG_8.Location = New System.Drawing.Point(470, 28)
        Me.TabG_8.Name = "TabG_8"
        Me.TabG_8.Size = New System.Drawing.Size(50, 28)
        Me.TabG_8.TabIndex = 5
        Me.TabG_8.Tag = "8"
        Me.ToolTip.SetToolTip(Me.TabG_8, "Laminat Tile")
        Me.TabG_8.UseVisualStyleBackColor = True
        Me.TabG_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_3.BackgroundImage = CType(resources.GetObject("TabG_3.BackgroundImage"), System.Drawing.Image)
        Me.TabG_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_3.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_3.FlatAppearance.BorderSize = 2
        Me.TabG_3.Location = New System.Drawing.Point(420, 28)
        Me.TabG_3.Name = "TabG_3"
        Me.TabG_3.Size = New System.Drawing.Size(50, 28)
        Me.TabG_3.TabIndex = 4
        Me.TabG_3.Tag = "3"
        Me.ToolTip.SetToolTip(Me.TabG_3, "Painted Tile")
        Me.TabG_3.UseVisualStyleBackColor = True
        Me.pnlDesign.BackColor = System.Drawing.Color.White
        Me.pnlDesign.Controls.Add(Me.pnlType)
        Me.pnlDesign.Controls.Add(Me.picHeightBox)
        Me.pnlDesign.Location = New System.Drawing.Point(3, 3)
        Me.pnlDesign.Name = "pnlDesign"
        Me.pnlDesign.Size = New System.Drawing.Size(362, 359)
        Me.pnlDesign.TabIndex = 2
        Me.pnlType.BackColor = System.Drawing.Color.White
        Me.pnlType.Controls.Add(Me.InsideTopcap)
        Me.pnlType.Controls.Add(Me.OutSideTopcap)
        Me.pnlType.Controls.Add(Me.InsidePanel0)
        Me.pnlType.Controls.Add(Me.OutsidePanel0)
        Me.pnlType.Controls.Add(Me.OutsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.InsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.pnlTopCap)
        Me.pnlType.Controls.Add(Me.OutsidePanel2)
        Me.pnlType.Controls.Add(Me.InsidePanel2)
        Me.pnlType.Controls.Add(Me.InsidePanel3)
        Me.pnlType.Controls.Add(Me.OutsidePanel1)
        Me.pnlType.Controls.Add(Me.OutsidePanel3)
        Me.pnlType.Controls.Add(Me.InsidePanel1)
        Me.pnlType.Controls.Add(Me.pnlLabel0)
        Me.pnlType.Controls.Add(Me.lblInside)
        Me.pnlType.Controls.Add(Me.lblOutside)
        Me.pnlType.Controls.Add(Me.pnlLabel3)
        Me.pnlType.Controls.Add(Me.pnlLabel2)
        Me.pnlType.Controls.Add(Me.pnlLabel1)
        Me.pnlType.Location = New System.Drawing.Point(35, 140)
        Me.pnlType.Name = "pnlType"
        Me.pnlType.Size = New System.Drawing.Size(327, 216)
        Me.pnlType.TabIndex = 183
        Me.pnlType.Visible = False
        Me.InsideTopcap.BackgroundImage = CType(resources.GetObject("InsideTopcap.BackgroundImage"), System.Drawing.Image)
        Me.InsideTopcap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InsideTopcap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsideTopcap.Location = New System.Drawing.Point(116, 13)
        Me.InsideTopcap.Name = "InsideTopcap"
        Me.InsideTopcap.Size = New System.Drawing.Size(110, 5)
        Me.InsideTopcap.TabIndex = 185
        Me.OutSideTopcap.BackgroundImage = CType(resources.GetObject("OutSideTopcap.BackgroundImage"), System.Drawing.Image)
        Me.OutSideTopcap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutSideTopcap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutSideTopcap.Location = New System.Drawing.Point(0, 13)
        Me.OutSideTopcap.Name = "OutSideTopcap"
        Me.OutSideTopcap.Size = New System.Drawing.Size(110, 5)
        Me.OutSideTopcap.TabIndex = 184
        Me.InsidePanel0.BackColor = System.Drawing.Color.White
        Me.InsidePanel0.BackgroundImage = CType(resources.GetObject("InsidePanel0.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InsidePanel0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel0.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel0.Controls.Add(Me.MarkIn5)
        Me.InsidePanel0.Controls.Add(Me.MarkIn4)
        Me.InsidePanel0.Controls.Add(Me.MarkIn8)
        Me.InsidePanel0.Controls.Add(Me.MarkIn3)
        Me.InsidePanel0.Controls.Add(Me.MarkIn9)
        Me.InsidePanel0.Controls.Add(Me.MarkIn7)
        Me.InsidePanel0.Controls.Add(Me.MarkIn6)
        Me.InsidePanel0.Controls.Add(Me.MarkIn2)
        Me.InsidePanel0.Controls.Add(Me.MarkIn0)
        Me.InsidePanel0.Controls.Add(Me.MarkIn1)
        Me.InsidePanel0.Location = New System.Drawing.Point(116, 62)
        Me.InsidePanel0.Name = "InsidePanel0"
        Me.InsidePanel0.Size = New System.Drawing.Size(110, 126)
        Me.InsidePanel0.TabIndex = 192
        Me.InsidePanel0.Tag = "0"
        Me.InsidePanel0.Visible = False
        Me.mnuPopupPanel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCPanel, Me.mnuCatalogView_Panel, Me.ToolStripSeparator10, Me.mnuCRemoveTop, Me.mnuCRemoveAll, Me.mnuCClearAll, Me.ToolStripSeparator8, Me.mnuCMatch, Me.mnuCMatchOutToIn, Me.mnuFrameTopScreen, Me.mnuUpmountScreen, Me.mnuArchFoot, Me.ToolStripSeparator9, Me.mnuCProperties})
        Me.mnuPopupPanel.Name = "mnuPopupPanel"
        Me.mnuPopupPanel.Size = New System.Drawing.Size(246, 264)
        Me.mnuCPanel.Image = CType(resources.GetObject("mnuCPanel.Image"), System.Drawing.Image)
        Me.mnuCPanel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPanel.Name = "mnuCPanel"
        Me.mnuCPanel.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuCPanel.Size = New System.Drawing.Size(245, 22)
        Me.mnuCPanel.Text = "Panel Options"
        Me.mnuCatalogView_Panel.Image = CType(resources.GetObject("mnuCatalogView_Panel.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Panel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Panel.Name = "mnuCatalogView_Panel"
        Me.mnuCatalogView_Panel.Size = New System.Drawing.Size(245, 22)
        Me.mnuCatalogView_Panel.Text = "Catalog View"
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(242, 6)
        Me.mnuCRemoveTop.Image = CType(resources.GetObject("mnuCRemoveTop.Image"), System.Drawing.Image)
        Me.mnuCRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveTop.Name = "mnuCRemoveTop"
        Me.mnuCRemoveTop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuCRemoveTop.Size = New System.Drawing.Size(245, 22)
        Me.mnuCRemoveTop.Text = "Remove Top Add-On"
        Me.mnuCRemoveAll.Image = CType(resources.GetObject("mnuCRemoveAll.Image"), System.Drawing.Image)
        Me.mnuCRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveAll.Name = "mnuCRemoveAll"
        Me.mnuCRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuCRemoveAll.Size = New System.Drawing.Size(245, 22)
        Me.mnuCRemoveAll.Text = "Remove All Add-On"
        Me.mnuCClearAll.Image = CType(resources.GetObject("mnuCClearAll.Image"), System.Drawing.Image)
        Me.mnuCClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCClearAll.Name = "mnuCClearAll"
        Me.mnuCClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuCClearAll.Size = New System.Drawing.Size(245, 22)
        Me.mnuCClearAll.Text = "Clear All Tiles"
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(242, 6)
        Me.mnuCMatch.Image = CType(resources.GetObject("mnuCMatch.Image"), System.Drawing.Image)
        Me.mnuCMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCMatch.Name = "mnuCMatch"
        Me.mnuCMatch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuCMatch.Size = New System.Drawing.Size(245, 22)
        Me.mnuCMatch.Text = "Match Inside to Outside"
        Me.mnuCMatchOutToIn.Name = "mnuCMatchOutToIn"
        Me.mnuCMatchOutToIn.Size = New System.Drawing.Size(245, 22)
        Me.mnuCMatchOutToIn.Text = "Match Outside To Inside"
        Me.mnuFrameTopScreen.Name = "mnuFrameTopScreen"
        Me.mnuFrameTopScreen.Size = New System.Drawing.Size(245, 22)
        Me.mnuFrameTopScreen.Text = "Frame Top Screen Top Cap"
        Me.mnuFrameTopScreen.Visible = False
        Me.mnuUpmountScreen.Name = "mnuUpmountScreen"
        Me.mnuUpmountScreen.Size = New System.Drawing.Size(245, 22)
        Me.mnuUpmountScreen.Text = "Upmount Screen Top Cap"
        Me.mnuUpmountScreen.Visible = False
        Me.mnuArchFoot.Name = "mnuArchFoot"
        Me.mnuArchFoot.Size = New System.Drawing.Size(245, 22)
        Me.mnuArchFoot.Text = "Architechtural Foot"
        Me.mnuArchFoot.Visible = False
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(242, 6)
        Me.mnuCProperties.Image = CType(resources.GetObject("mnuCProperties.Image"), System.Drawing.Image)
        Me.mnuCProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCProperties.Name = "mnuCProperties"
        Me.mnuCProperties.Size = New System.Drawing.Size(245, 22)
        Me.mnuCProperties.Text = "Properties"
        Me.MarkIn5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn5.BackColor = System.Drawing.Color.Black
        Me.MarkIn5.Location = New System.Drawing.Point(97, 88)
        Me.MarkIn5.Name = "MarkIn5"
        Me.MarkIn5.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn5.TabIndex = 189
        Me.MarkIn4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn4.BackColor = System.Drawing.Color.Black
        Me.MarkIn4.Location = New System.Drawing.Point(1, 88)
        Me.MarkIn4.Name = "MarkIn4"
        Me.MarkIn4.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn4.TabIndex = 188
        Me.MarkIn8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn8.BackColor = System.Drawing.Color.Black
        Me.MarkIn8.Location = New System.Drawing.Point(98, 22)
        Me.MarkIn8.Name = "MarkIn8"
        Me.MarkIn8.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn8.TabIndex = 187
        Me.MarkIn3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn3.BackColor = System.Drawing.Color.Black
        Me.MarkIn3.Location = New System.Drawing.Point(1, 66)
        Me.MarkIn3.Name = "MarkIn3"
        Me.MarkIn3.Size = New System.Drawing.Size(110, 1)
        Me.MarkIn3.TabIndex = 186
        Me.MarkIn9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn9.BackColor = System.Drawing.Color.Black
        Me.MarkIn9.Location = New System.Drawing.Point(97, 0)
        Me.MarkIn9.Name = "MarkIn9"
        Me.MarkIn9.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn9.TabIndex = 183
        Me.MarkIn7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn7.BackColor = System.Drawing.Color.Black
        Me.MarkIn7.Location = New System.Drawing.Point(97, 44)
        Me.MarkIn7.Name = "MarkIn7"
        Me.MarkIn7.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn7.TabIndex = 184
        Me.MarkIn6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn6.BackColor = System.Drawing.Color.Black
        Me.MarkIn6.Location = New System.Drawing.Point(97, 66)
        Me.MarkIn6.Name = "MarkIn6"
        Me.MarkIn6.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn6.TabIndex = 185
        Me.MarkIn2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn2.BackColor = System.Drawing.Color.Black
        Me.MarkIn2.Location = New System.Drawing.Point(0, 44)
        Me.MarkIn2.Name = "MarkIn2"
        Me.MarkIn2.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn2.TabIndex = 181
        Me.MarkIn0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn0.BackColor = System.Drawing.Color.Black
        Me.MarkIn0.Location = New System.Drawing.Point(0, 0)
        Me.MarkIn0.Name = "MarkIn0"
        Me.MarkIn0.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn0.TabIndex = 170
        Me.MarkIn1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn1.BackColor = System.Drawing.Color.Black
        Me.MarkIn1.Location = New System.Drawing.Point(0, 22)
        Me.MarkIn1.Name = "MarkIn1"
        Me.MarkIn1.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn1.TabIndex = 172
        Me.OutsidePanel0.BackColor = System.Drawing.Color.White
        Me.OutsidePanel0.BackgroundImage = CType(resources.GetObject("OutsidePanel0.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutsidePanel0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel0.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel0.Controls.Add(Me.MarkOut9)
        Me.OutsidePanel0.Controls.Add(Me.Markout4)
        Me.OutsidePanel0.Controls.Add(Me.Markout6)
        Me.OutsidePanel0.Controls.Add(Me.Markout3)
        Me.OutsidePanel0.Controls.Add(Me.Markout5)
        Me.OutsidePanel0.Controls.Add(Me.Markout7)
        Me.OutsidePanel0.Controls.Add(Me.Markout8)
        Me.OutsidePanel0.Controls.Add(Me.Markout2)
        Me.OutsidePanel0.Controls.Add(Me.Markout0)
        Me.OutsidePanel0.Controls.Add(Me.Markout1)
        Me.OutsidePanel0.Location = New System.Drawing.Point(0, 62)
        Me.OutsidePanel0.Name = "OutsidePanel0"
        Me.OutsidePanel0.Size = New System.Drawing.Size(110, 126)
        Me.OutsidePanel0.TabIndex = 5
        Me.OutsidePanel0.Tag = "0"
        Me.OutsidePanel0.Visible = False
        Me.MarkOut9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkOut9.BackColor = System.Drawing.Color.Black
        Me.MarkOut9.Location = New System.Drawing.Point(97, 88)
        Me.MarkOut9.Name = "MarkOut9"
        Me.MarkOut9.Size = New System.Drawing.Size(10, 1)
        Me.MarkOut9.TabIndex = 189
        Me.Markout4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout4.BackColor = System.Drawing.Color.Black
        Me.Markout4.Location = New System.Drawing.Point(1, 88)
        Me.Markout4.Name = "Markout4"
        Me.Markout4.Size = New System.Drawing.Size(10, 1)
        Me.Markout4.TabIndex = 188
        Me.Markout6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout6.BackColor = System.Drawing.Color.Black
        Me.Markout6.Location = New System.Drawing.Point(98, 22)
        Me.Markout6.Name = "Markout6"
        Me.Markout6.Size = New System.Drawing.Size(10, 1)
        Me.Markout6.TabIndex = 187
        Me.Markout3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout3.BackColor = System.Drawing.Color.Black
        Me.Markout3.Location = New System.Drawing.Point(1, 66)
        Me.Markout3.Name = "Markout3"
    End Sub
End Class
