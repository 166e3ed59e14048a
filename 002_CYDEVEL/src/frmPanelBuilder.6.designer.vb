Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.btPrintPreview.Tag = "Preview"
        Me.btPrintPreview.ToolTipText = "Preview Panel Type "
        '
        'MnuToolBar
        '
        Me.MnuToolBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnuToolBar.AutoSize = False
        Me.MnuToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.MnuToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNew, Me.btOpen, Me.btSave, Me.btSaveAs, Me.ToolStripSeparator13, Me.btPrint, Me.btPrintPreview, Me.ToolStripSeparator14, Me.btPN, Me.btGraphic, Me.btCatalogView, Me.ToolStripSeparator15, Me.btOnTop, Me.btStatus, Me.btToolTip, Me.ToolStripSeparator16, Me.btHelp, Me.btExit})
        Me.MnuToolBar.Location = New System.Drawing.Point(0, 25)
        Me.MnuToolBar.Name = "MnuToolBar"
        Me.MnuToolBar.Size = New System.Drawing.Size(1496, 25)
        Me.MnuToolBar.TabIndex = 231
        '
        'btNew
        '
        Me.btNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btNew.Image = CType(resources.GetObject("btNew.Image"), System.Drawing.Image)
        Me.btNew.ImageTransparentColor = System.Drawing.Color.White
        Me.btNew.Name = "btNew"
        Me.btNew.Size = New System.Drawing.Size(23, 22)
        Me.btNew.Tag = "New"
        Me.btNew.ToolTipText = "New panel type"
        '
        'btOpen
        '
        Me.btOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOpen.Image = CType(resources.GetObject("btOpen.Image"), System.Drawing.Image)
        Me.btOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.btOpen.Name = "btOpen"
        Me.btOpen.Size = New System.Drawing.Size(23, 22)
        Me.btOpen.Tag = "Open"
        Me.btOpen.ToolTipText = "Open panel type"
        '
        'btSave
        '
        Me.btSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSave.Image = CType(resources.GetObject("btSave.Image"), System.Drawing.Image)
        Me.btSave.ImageTransparentColor = System.Drawing.Color.White
        Me.btSave.Name = "btSave"
        Me.btSave.Size = New System.Drawing.Size(23, 22)
        Me.btSave.Tag = "Save"
        Me.btSave.ToolTipText = "Save panel type"
        '
        'btSaveAs
        '
        Me.btSaveAs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSaveAs.Image = CType(resources.GetObject("btSaveAs.Image"), System.Drawing.Image)
        Me.btSaveAs.ImageTransparentColor = System.Drawing.Color.White
        Me.btSaveAs.Name = "btSaveAs"
        Me.btSaveAs.Size = New System.Drawing.Size(23, 22)
        Me.btSaveAs.Tag = "SaveAs"
        Me.btSaveAs.Text = "ToolStripButton1"
        Me.btSaveAs.ToolTipText = "Save As"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'btPrint
        '
        Me.btPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrint.Image = CType(resources.GetObject("btPrint.Image"), System.Drawing.Image)
        Me.btPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrint.Name = "btPrint"
        Me.btPrint.Size = New System.Drawing.Size(23, 22)
        Me.btPrint.Tag = "Print"
        Me.btPrint.ToolTipText = "Print.."
        '
        'tile_VertStorage16
        '
        Me.tile_VertStorage16.ACADColor = "999"
        Me.tile_VertStorage16.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_VertStorage16.BackgroundImage = CType(resources.GetObject("tile_VertStorage16.BackgroundImage"), System.Drawing.Image)
        Me.tile_VertStorage16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_VertStorage16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_VertStorage16.Caption = "16'' H"
        Me.tile_VertStorage16.Complete = False
        Me.tile_VertStorage16.Index = CType(0, Short)
        Me.tile_VertStorage16.Insert = TelleRio.PerforInsert.None2
        Me.tile_VertStorage16.Level = CType(0, Short)
        Me.tile_VertStorage16.Location = New System.Drawing.Point(12, 32)
        Me.tile_VertStorage16.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_VertStorage16.Name = "tile_VertStorage16"
        Me.tile_VertStorage16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_VertStorage16.PartNumber = Nothing
        Me.tile_VertStorage16.Picture = CType(resources.GetObject("tile_VertStorage16.Picture"), System.Drawing.Image)
        Me.tile_VertStorage16.Place_Type = TelleRio.TileTypes.None
        Me.tile_VertStorage16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_VertStorage16.Placed = False
        Me.tile_VertStorage16.PlacedLeft = 0
        Me.tile_VertStorage16.PlacedLevel = CType(0, Short)
        Me.tile_VertStorage16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_VertStorage16.PlacedTop = 0
        Me.tile_VertStorage16.Position = TelleRio.TilePositions.NA
        Me.tile_VertStorage16.Size = New System.Drawing.Size(105, 32)
        Me.tile_VertStorage16.StackOnLevel = CType(0, Short)
        Me.tile_VertStorage16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_VertStorage16.TabIndex = 26
        Me.tile_VertStorage16.Tag = "16"
        Me.tile_VertStorage16.tHeight = TelleRio.TileHeights.TH_16
        Me.tile_VertStorage16.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.tile_VertStorage16, "16'' H")
        Me.tile_VertStorage16.Type = TelleRio.TileTypes.None
        '
        'tile_Tackable16
        '
        Me.tile_Tackable16.ACADColor = "999"
        Me.tile_Tackable16.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_Tackable16.BackgroundImage = CType(resources.GetObject("tile_Tackable16.BackgroundImage"), System.Drawing.Image)
        Me.tile_Tackable16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_Tackable16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_Tackable16.Caption = "16'' H"
        Me.tile_Tackable16.Complete = False
        Me.tile_Tackable16.Index = CType(0, Short)
        Me.tile_Tackable16.Insert = TelleRio.PerforInsert.None2
        Me.tile_Tackable16.Level = CType(0, Short)
        Me.tile_Tackable16.Location = New System.Drawing.Point(12, 32)
        Me.tile_Tackable16.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_Tackable16.Name = "tile_Tackable16"
        Me.tile_Tackable16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_Tackable16.PartNumber = Nothing
        Me.tile_Tackable16.Picture = CType(resources.GetObject("tile_Tackable16.Picture"), System.Drawing.Image)
        Me.tile_Tackable16.Place_Type = TelleRio.TileTypes.None
        Me.tile_Tackable16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_Tackable16.Placed = False
        Me.tile_Tackable16.PlacedLeft = 0
        Me.tile_Tackable16.PlacedLevel = CType(0, Short)
        Me.tile_Tackable16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_Tackable16.PlacedTop = 0
        Me.tile_Tackable16.Position = TelleRio.TilePositions.NA
        Me.tile_Tackable16.Size = New System.Drawing.Size(105, 32)
        Me.tile_Tackable16.StackOnLevel = CType(0, Short)
        Me.tile_Tackable16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_Tackable16.TabIndex = 61
        Me.tile_Tackable16.Tag = "16"
        Me.tile_Tackable16.tHeight = TelleRio.TileHeights.TH_16
        Me.tile_Tackable16.TileBottom = 0
        Me.tile_Tackable16.Type = TelleRio.TileTypes.None
        '
        'Tile_perforated_squares16
        '
        Me.Tile_perforated_squares16.ACADColor = "999"
        Me.Tile_perforated_squares16.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_perforated_squares16.BackgroundImage = CType(resources.GetObject("Tile_perforated_squares16.BackgroundImage"), System.Drawing.Image)
        Me.Tile_perforated_squares16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Tile_perforated_squares16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_perforated_squares16.Caption = "16'' H"
        Me.Tile_perforated_squares16.Complete = False
        Me.Tile_perforated_squares16.Index = CType(0, Short)
        Me.Tile_perforated_squares16.Insert = TelleRio.PerforInsert.None2
        Me.Tile_perforated_squares16.Level = CType(0, Short)
        Me.Tile_perforated_squares16.Location = New System.Drawing.Point(10, 69)
        Me.Tile_perforated_squares16.Marktray = TelleRio.TileMarkerTray.None3
        Me.Tile_perforated_squares16.Name = "Tile_perforated_squares16"
        Me.Tile_perforated_squares16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_perforated_squares16.PartNumber = Nothing
        Me.Tile_perforated_squares16.Picture = CType(resources.GetObject("Tile_perforated_squares16.Picture"), System.Drawing.Image)
        Me.Tile_perforated_squares16.Place_Type = TelleRio.TileTypes.None
        Me.Tile_perforated_squares16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_perforated_squares16.Placed = False
        Me.Tile_perforated_squares16.PlacedLeft = 0
        Me.Tile_perforated_squares16.PlacedLevel = CType(0, Short)
        Me.Tile_perforated_squares16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_perforated_squares16.PlacedTop = 0
        Me.Tile_perforated_squares16.Position = TelleRio.TilePositions.NA
        Me.Tile_perforated_squares16.Size = New System.Drawing.Size(105, 32)
        Me.Tile_perforated_squares16.StackOnLevel = CType(0, Short)
        Me.Tile_perforated_squares16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.Tile_perforated_squares16.TabIndex = 27
        Me.Tile_perforated_squares16.Tag = "16"
        Me.Tile_perforated_squares16.tHeight = TelleRio.TileHeights.TH_16
        Me.Tile_perforated_squares16.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.Tile_perforated_squares16, "16'' H")
        Me.Tile_perforated_squares16.Type = TelleRio.TileTypes.None
        '
        'Tile_perforated_squares8
        '
        Me.Tile_perforated_squares8.ACADColor = "999"
        Me.Tile_perforated_squares8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_perforated_squares8.BackgroundImage = CType(resources.GetObject("Tile_perforated_squares8.BackgroundImage"), System.Drawing.Image)
        Me.Tile_perforated_squares8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Tile_perforated_squares8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_perforated_squares8.Caption = "08'' H"
        Me.Tile_perforated_squares8.Complete = False
        Me.Tile_perforated_squares8.Index = CType(0, Short)
        Me.Tile_perforated_squares8.Insert = TelleRio.PerforInsert.None2
        Me.Tile_perforated_squares8.Level = CType(0, Short)
        Me.Tile_perforated_squares8.Location = New System.Drawing.Point(10, 32)
        Me.Tile_perforated_squares8.Marktray = TelleRio.TileMarkerTray.None3
        Me.Tile_perforated_squares8.Name = "Tile_perforated_squares8"
        Me.Tile_perforated_squares8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_perforated_squares8.PartNumber = Nothing
        Me.Tile_perforated_squares8.Picture = CType(resources.GetObject("Tile_perforated_squares8.Picture"), System.Drawing.Image)
        Me.Tile_perforated_squares8.Place_Type = TelleRio.TileTypes.None
        Me.Tile_perforated_squares8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_perforated_squares8.Placed = False
        Me.Tile_perforated_squares8.PlacedLeft = 0
        Me.Tile_perforated_squares8.PlacedLevel = CType(0, Short)
        Me.Tile_perforated_squares8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_perforated_squares8.PlacedTop = 0
        Me.Tile_perforated_squares8.Position = TelleRio.TilePositions.NA
        Me.Tile_perforated_squares8.Size = New System.Drawing.Size(105, 16)
        Me.Tile_perforated_squares8.StackOnLevel = CType(0, Short)
        Me.Tile_perforated_squares8.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.Tile_perforated_squares8.TabIndex = 26
        Me.Tile_perforated_squares8.Tag = "8"
        Me.Tile_perforated_squares8.tHeight = TelleRio.TileHeights.TH_8
        Me.Tile_perforated_squares8.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.Tile_perforated_squares8, "8'' H")
        Me.Tile_perforated_squares8.Type = TelleRio.TileTypes.None
        '
        'Tile_perforated_Dot16
        '
        Me.Tile_perforated_Dot16.ACADColor = "999"
        Me.Tile_perforated_Dot16.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_perforated_Dot16.BackgroundImage = CType(resources.GetObject("Tile_perforated_Dot16.BackgroundImage"), System.Drawing.Image)
        Me.Tile_perforated_Dot16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Tile_perforated_Dot16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_perforated_Dot16.Caption = "16'' H"
        Me.Tile_perforated_Dot16.Complete = False
        Me.Tile_perforated_Dot16.Index = CType(0, Short)
        Me.Tile_perforated_Dot16.Insert = TelleRio.PerforInsert.None2
        Me.Tile_perforated_Dot16.Level = CType(0, Short)
        Me.Tile_perforated_Dot16.Location = New System.Drawing.Point(10, 69)
        Me.Tile_perforated_Dot16.Marktray = TelleRio.TileMarkerTray.None3
        Me.Tile_perforated_Dot16.Name = "Tile_perforated_Dot16"
        Me.Tile_perforated_Dot16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_perforated_Dot16.PartNumber = Nothing
        Me.Tile_perforated_Dot16.Picture = CType(resources.GetObject("Tile_perforated_Dot16.Picture"), System.Drawing.Image)
        Me.Tile_perforated_Dot16.Place_Type = TelleRio.TileTypes.None
        Me.Tile_perforated_Dot16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_perforated_Dot16.Placed = False
        Me.Tile_perforated_Dot16.PlacedLeft = 0
        Me.Tile_perforated_Dot16.PlacedLevel = CType(0, Short)
        Me.Tile_perforated_Dot16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_perforated_Dot16.PlacedTop = 0
        Me.Tile_perforated_Dot16.Position = TelleRio.TilePositions.NA
        Me.Tile_perforated_Dot16.Size = New System.Drawing.Size(105, 32)
        Me.Tile_perforated_Dot16.StackOnLevel = CType(0, Short)
        Me.Tile_perforated_Dot16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.Tile_perforated_Dot16.TabIndex = 30
        Me.Tile_perforated_Dot16.Tag = "16"
        Me.Tile_perforated_Dot16.tHeight = TelleRio.TileHeights.TH_16
        Me.Tile_perforated_Dot16.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.Tile_perforated_Dot16, "16 '' H")
        Me.Tile_perforated_Dot16.Type = TelleRio.TileTypes.None
        '
        'Tile_perforated_Dot8
        '
        Me.Tile_perforated_Dot8.ACADColor = "999"
        Me.Tile_perforated_Dot8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_perforated_Dot8.BackgroundImage = CType(resources.GetObject("Tile_perforated_Dot8.BackgroundImage"), System.Drawing.Image)
        Me.Tile_perforated_Dot8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Tile_perforated_Dot8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_perforated_Dot8.Caption = "08'' H"
        Me.Tile_perforated_Dot8.Complete = False
        Me.Tile_perforated_Dot8.Index = CType(0, Short)
        Me.Tile_perforated_Dot8.Insert = TelleRio.PerforInsert.None2
        Me.Tile_perforated_Dot8.Level = CType(0, Short)
        Me.Tile_perforated_Dot8.Location = New System.Drawing.Point(10, 32)
        Me.Tile_perforated_Dot8.Marktray = TelleRio.TileMarkerTray.None3
        Me.Tile_perforated_Dot8.Name = "Tile_perforated_Dot8"
        Me.Tile_perforated_Dot8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_perforated_Dot8.PartNumber = Nothing
        Me.Tile_perforated_Dot8.Picture = CType(resources.GetObject("Tile_perforated_Dot8.Picture"), System.Drawing.Image)
        Me.Tile_perforated_Dot8.Place_Type = TelleRio.TileTypes.None
        Me.Tile_perforated_Dot8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_perforated_Dot8.Placed = False
        Me.Tile_perforated_Dot8.PlacedLeft = 0
        Me.Tile_perforated_Dot8.PlacedLevel = CType(0, Short)
        Me.Tile_perforated_Dot8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_perforated_Dot8.PlacedTop = 0
        Me.Tile_perforated_Dot8.Position = TelleRio.TilePositions.NA
        Me.Tile_perforated_Dot8.Size = New System.Drawing.Size(105, 16)
        Me.Tile_perforated_Dot8.StackOnLevel = CType(0, Short)
        Me.Tile_perforated_Dot8.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.Tile_perforated_Dot8.TabIndex = 29
        Me.Tile_perforated_Dot8.Tag = "8"
        Me.Tile_perforated_Dot8.tHeight = TelleRio.TileHeights.TH_8
        Me.Tile_perforated_Dot8.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.Tile_perforated_Dot8, "8 '' H")
        Me.Tile_perforated_Dot8.Type = TelleRio.TileTypes.None
        '
        'Tile_perforated_Dot_insert16
        '
        Me.Tile_perforated_Dot_insert16.ACADColor = "999"
        Me.Tile_perforated_Dot_insert16.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_perforated_Dot_insert16.BackgroundImage = CType(resources.GetObject("Tile_perforated_Dot_insert16.BackgroundImage"), System.Drawing.Image)
        Me.Tile_perforated_Dot_insert16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Tile_perforated_Dot_insert16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_perforated_Dot_insert16.Caption = "16'' H"
        Me.Tile_perforated_Dot_insert16.Complete = False
        Me.Tile_perforated_Dot_insert16.Index = CType(0, Short)
        Me.Tile_perforated_Dot_insert16.Insert = TelleRio.PerforInsert.None2
        Me.Tile_perforated_Dot_insert16.Level = CType(0, Short)
        Me.Tile_perforated_Dot_insert16.Location = New System.Drawing.Point(10, 69)
        Me.Tile_perforated_Dot_insert16.Marktray = TelleRio.TileMarkerTray.None3
        Me.Tile_perforated_Dot_insert16.Name = "Tile_perforated_Dot_insert16"
        Me.Tile_perforated_Dot_insert16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_perforated_Dot_insert16.PartNumber = Nothing
        Me.Tile_perforated_Dot_insert16.Picture = CType(resources.GetObject("Tile_perforated_Dot_insert16.Picture"), System.Drawing.Image)
        Me.Tile_perforated_Dot_insert16.Place_Type = TelleRio.TileTypes.None
        Me.Tile_perforated_Dot_insert16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_perforated_Dot_insert16.Placed = False
        Me.Tile_perforated_Dot_insert16.PlacedLeft = 0
        Me.Tile_perforated_Dot_insert16.PlacedLevel = CType(0, Short)
        Me.Tile_perforated_Dot_insert16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_perforated_Dot_insert16.PlacedTop = 0
        Me.Tile_perforated_Dot_insert16.Position = TelleRio.TilePositions.NA
        Me.Tile_perforated_Dot_insert16.Size = New System.Drawing.Size(105, 32)
        Me.Tile_perforated_Dot_insert16.StackOnLevel = CType(0, Short)
        Me.Tile_perforated_Dot_insert16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.Tile_perforated_Dot_insert16.TabIndex = 33
        Me.Tile_perforated_Dot_insert16.Tag = "16"
        Me.Tile_perforated_Dot_insert16.tHeight = TelleRio.TileHeights.TH_16
        Me.Tile_perforated_Dot_insert16.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.Tile_perforated_Dot_insert16, "16'' H")
        Me.Tile_perforated_Dot_insert16.Type = TelleRio.TileTypes.None
        '
        'Tile_perforated_Dot_insert8
        '
        Me.Tile_perforated_Dot_insert8.ACADColor = "999"
        Me.Tile_perforated_Dot_insert8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_perforated_Dot_insert8.BackgroundImage = CType(resources.GetObject("Tile_perforated_Dot_insert8.BackgroundImage"), System.Drawing.Image)
        Me.Tile_perforated_Dot_insert8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Tile_perforated_Dot_insert8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_perforated_Dot_insert8.Caption = "08'' H"
        Me.Tile_perforated_Dot_insert8.Complete = False
        Me.Tile_perforated_Dot_insert8.Index = CType(0, Short)
        Me.Tile_perforated_Dot_insert8.Insert = TelleRio.PerforInsert.None2
        Me.Tile_perforated_Dot_insert8.Level = CType(0, Short)
        Me.Tile_perforated_Dot_insert8.Location = New System.Drawing.Point(10, 32)
        Me.Tile_perforated_Dot_insert8.Marktray = TelleRio.TileMarkerTray.None3
        Me.Tile_perforated_Dot_insert8.Name = "Tile_perforated_Dot_insert8"
        Me.Tile_perforated_Dot_insert8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_perforated_Dot_insert8.PartNumber = Nothing
        Me.Tile_perforated_Dot_insert8.Picture = CType(resources.GetObject("Tile_perforated_Dot_insert8.Picture"), System.Drawing.Image)
        Me.Tile_perforated_Dot_insert8.Place_Type = TelleRio.TileTypes.None
        Me.Tile_perforated_Dot_insert8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_perforated_Dot_insert8.Placed = False
        Me.Tile_perforated_Dot_insert8.PlacedLeft = 0
        Me.Tile_perforated_Dot_insert8.PlacedLevel = CType(0, Short)
        Me.Tile_perforated_Dot_insert8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_perforated_Dot_insert8.PlacedTop = 0
        Me.Tile_perforated_Dot_insert8.Position = TelleRio.TilePositions.NA
        Me.Tile_perforated_Dot_insert8.Size = New System.Drawing.Size(105, 16)
        Me.Tile_perforated_Dot_insert8.StackOnLevel = CType(0, Short)
        Me.Tile_perforated_Dot_insert8.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.Tile_perforated_Dot_insert8.TabIndex = 32
        Me.Tile_perforated_Dot_insert8.Tag = "8"
        Me.Tile_perforated_Dot_insert8.tHeight = TelleRio.TileHeights.TH_8
        Me.Tile_perforated_Dot_insert8.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.Tile_perforated_Dot_insert8, "8'' H")
        Me.Tile_perforated_Dot_insert8.Type = TelleRio.TileTypes.None
        '
        'Tile_Mark32
        '
        Me.Tile_Mark32.ACADColor = "999"
        Me.Tile_Mark32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark32.BackgroundImage = CType(resources.GetObject("Tile_Mark32.BackgroundImage"), System.Drawing.Image)
        Me.Tile_Mark32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Tile_Mark32.ButtonColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark32.Caption = "32'' H"
        Me.Tile_Mark32.Complete = False
        Me.Tile_Mark32.Index = CType(0, Short)
        Me.Tile_Mark32.Insert = TelleRio.PerforInsert.None2
        Me.Tile_Mark32.Level = CType(0, Short)
        Me.Tile_Mark32.Location = New System.Drawing.Point(12, 122)
        Me.Tile_Mark32.Marktray = TelleRio.TileMarkerTray.None3
        Me.Tile_Mark32.Name = "Tile_Mark32"
        Me.Tile_Mark32.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark32.PartNumber = Nothing
        Me.Tile_Mark32.Picture = CType(resources.GetObject("Tile_Mark32.Picture"), System.Drawing.Image)
        Me.Tile_Mark32.Place_Type = TelleRio.TileTypes.None
        Me.Tile_Mark32.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_Mark32.Placed = False
        Me.Tile_Mark32.PlacedLeft = 0
        Me.Tile_Mark32.PlacedLevel = CType(0, Short)
        Me.Tile_Mark32.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark32.PlacedTop = 0
        Me.Tile_Mark32.Position = TelleRio.TilePositions.NA
        Me.Tile_Mark32.Size = New System.Drawing.Size(105, 64)
        Me.Tile_Mark32.StackOnLevel = CType(0, Short)
        Me.Tile_Mark32.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.Tile_Mark32.TabIndex = 61
        Me.Tile_Mark32.Tag = "32"
        Me.Tile_Mark32.tHeight = TelleRio.TileHeights.TH_32
        Me.Tile_Mark32.TileBottom = 0
        Me.Tile_Mark32.Type = TelleRio.TileTypes.None
        '
        'Tile_Mark16
        '
        Me.Tile_Mark16.ACADColor = "999"
        Me.Tile_Mark16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark16.BackgroundImage = CType(resources.GetObject("Tile_Mark16.BackgroundImage"), System.Drawing.Image)
        Me.Tile_Mark16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Tile_Mark16.ButtonColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark16.Caption = "16'' H"
        Me.Tile_Mark16.Complete = False
        Me.Tile_Mark16.Index = CType(0, Short)
        Me.Tile_Mark16.Insert = TelleRio.PerforInsert.None2
        Me.Tile_Mark16.Level = CType(0, Short)
        Me.Tile_Mark16.Location = New System.Drawing.Point(12, 32)
        Me.Tile_Mark16.Marktray = TelleRio.TileMarkerTray.None3
        Me.Tile_Mark16.Name = "Tile_Mark16"
        Me.Tile_Mark16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark16.PartNumber = Nothing
        Me.Tile_Mark16.Picture = CType(resources.GetObject("Tile_Mark16.Picture"), System.Drawing.Image)
        Me.Tile_Mark16.Place_Type = TelleRio.TileTypes.None
        Me.Tile_Mark16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_Mark16.Placed = False
        Me.Tile_Mark16.PlacedLeft = 0
        Me.Tile_Mark16.PlacedLevel = CType(0, Short)
        Me.Tile_Mark16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark16.PlacedTop = 0
        Me.Tile_Mark16.Position = TelleRio.TilePositions.NA
        Me.Tile_Mark16.Size = New System.Drawing.Size(105, 32)
        Me.Tile_Mark16.StackOnLevel = CType(0, Short)
        Me.Tile_Mark16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.Tile_Mark16.TabIndex = 60
        Me.Tile_Mark16.Tag = "16"
        Me.Tile_Mark16.tHeight = TelleRio.TileHeights.TH_16
        Me.Tile_Mark16.TileBottom = 0
        Me.Tile_Mark16.Type = TelleRio.TileTypes.None
        '
        'Tile_Mark_no_tray32
        '
        Me.Tile_Mark_no_tray32.ACADColor = "999"
        Me.Tile_Mark_no_tray32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark_no_tray32.BackgroundImage = CType(resources.GetObject("Tile_Mark_no_tray32.BackgroundImage"), System.Drawing.Image)
        Me.Tile_Mark_no_tray32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tile_Mark_no_tray32.ButtonColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark_no_tray32.Caption = "32'' H"
        Me.Tile_Mark_no_tray32.Complete = False
        Me.Tile_Mark_no_tray32.Index = CType(0, Short)
        Me.Tile_Mark_no_tray32.Insert = TelleRio.PerforInsert.None2
        Me.Tile_Mark_no_tray32.Level = CType(0, Short)
        Me.Tile_Mark_no_tray32.Location = New System.Drawing.Point(12, 122)
        Me.Tile_Mark_no_tray32.Marktray = TelleRio.TileMarkerTray.None3
        Me.Tile_Mark_no_tray32.Name = "Tile_Mark_no_tray32"
        Me.Tile_Mark_no_tray32.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark_no_tray32.PartNumber = Nothing
        Me.Tile_Mark_no_tray32.Picture = CType(resources.GetObject("Tile_Mark_no_tray32.Picture"), System.Drawing.Image)
        Me.Tile_Mark_no_tray32.Place_Type = TelleRio.TileTypes.None
        Me.Tile_Mark_no_tray32.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_Mark_no_tray32.Placed = False
        Me.Tile_Mark_no_tray32.PlacedLeft = 0
        Me.Tile_Mark_no_tray32.PlacedLevel = CType(0, Short)
        Me.Tile_Mark_no_tray32.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark_no_tray32.PlacedTop = 0
        Me.Tile_Mark_no_tray32.Position = TelleRio.TilePositions.NA
        Me.Tile_Mark_no_tray32.Size = New System.Drawing.Size(105, 64)
        Me.Tile_Mark_no_tray32.StackOnLevel = CType(0, Short)
        Me.Tile_Mark_no_tray32.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.Tile_Mark_no_tray32.TabIndex = 63
        Me.Tile_Mark_no_tray32.Tag = "32"
        Me.Tile_Mark_no_tray32.tHeight = TelleRio.TileHeights.TH_32
        Me.Tile_Mark_no_tray32.TileBottom = 0
        Me.Tile_Mark_no_tray32.Type = TelleRio.TileTypes.None
        '
        'Tile_Mark_no_tray16
        '
        Me.Tile_Mark_no_tray16.ACADColor = "999"
        Me.Tile_Mark_no_tray16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark_no_tray16.BackgroundImage = CType(resources.GetObject("Tile_Mark_no_tray16.BackgroundImage"), System.Drawing.Image)
        Me.Tile_Mark_no_tray16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tile_Mark_no_tray16.ButtonColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark_no_tray16.Caption = "16'' H"
        Me.Tile_Mark_no_tray16.Complete = False
        Me.Tile_Mark_no_tray16.Index = CType(0, Short)
        Me.Tile_Mark_no_tray16.Insert = TelleRio.PerforInsert.None2
        Me.Tile_Mark_no_tray16.Level = CType(0, Short)
        Me.Tile_Mark_no_tray16.Location = New System.Drawing.Point(12, 69)
        Me.Tile_Mark_no_tray16.Marktray = TelleRio.TileMarkerTray.None3
        Me.Tile_Mark_no_tray16.Name = "Tile_Mark_no_tray16"
        Me.Tile_Mark_no_tray16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark_no_tray16.PartNumber = Nothing
        Me.Tile_Mark_no_tray16.Picture = CType(resources.GetObject("Tile_Mark_no_tray16.Picture"), System.Drawing.Image)
        Me.Tile_Mark_no_tray16.Place_Type = TelleRio.TileTypes.None
        Me.Tile_Mark_no_tray16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_Mark_no_tray16.Placed = False
        Me.Tile_Mark_no_tray16.PlacedLeft = 0
        Me.Tile_Mark_no_tray16.PlacedLevel = CType(0, Short)
        Me.Tile_Mark_no_tray16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark_no_tray16.PlacedTop = 0
        Me.Tile_Mark_no_tray16.Position = TelleRio.TilePositions.NA
        Me.Tile_Mark_no_tray16.Size = New System.Drawing.Size(105, 32)
        Me.Tile_Mark_no_tray16.StackOnLevel = CType(0, Short)
        Me.Tile_Mark_no_tray16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.Tile_Mark_no_tray16.TabIndex = 62
        Me.Tile_Mark_no_tray16.Tag = "16"
        Me.Tile_Mark_no_tray16.tHeight = TelleRio.TileHeights.TH_16
        Me.Tile_Mark_no_tray16.TileBottom = 0
        Me.Tile_Mark_no_tray16.Type = TelleRio.TileTypes.None
        '
        'Tile_Mark_no_tray8
        '
        Me.Tile_Mark_no_tray8.ACADColor = "999"
        Me.Tile_Mark_no_tray8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark_no_tray8.BackgroundImage = CType(resources.GetObject("Tile_Mark_no_tray8.BackgroundImage"), System.Drawing.Image)
        Me.Tile_Mark_no_tray8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tile_Mark_no_tray8.ButtonColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark_no_tray8.Caption = "08'' H"
        Me.Tile_Mark_no_tray8.Complete = False
        Me.Tile_Mark_no_tray8.Index = CType(0, Short)
        Me.Tile_Mark_no_tray8.Insert = TelleRio.PerforInsert.None2
        Me.Tile_Mark_no_tray8.Level = CType(0, Short)
        Me.Tile_Mark_no_tray8.Location = New System.Drawing.Point(12, 32)
        Me.Tile_Mark_no_tray8.Marktray = TelleRio.TileMarkerTray.None3
        Me.Tile_Mark_no_tray8.Name = "Tile_Mark_no_tray8"
        Me.Tile_Mark_no_tray8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark_no_tray8.PartNumber = Nothing
        Me.Tile_Mark_no_tray8.Picture = CType(resources.GetObject("Tile_Mark_no_tray8.Picture"), System.Drawing.Image)
        Me.Tile_Mark_no_tray8.Place_Type = TelleRio.TileTypes.None
        Me.Tile_Mark_no_tray8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_Mark_no_tray8.Placed = False
        Me.Tile_Mark_no_tray8.PlacedLeft = 0
        Me.Tile_Mark_no_tray8.PlacedLevel = CType(0, Short)
        Me.Tile_Mark_no_tray8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark_no_tray8.PlacedTop = 0
        Me.Tile_Mark_no_tray8.Position = TelleRio.TilePositions.NA
        Me.Tile_Mark_no_tray8.Size = New System.Drawing.Size(105, 16)
        Me.Tile_Mark_no_tray8.StackOnLevel = CType(0, Short)
        Me.Tile_Mark_no_tray8.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.Tile_Mark_no_tray8.TabIndex = 61
        Me.Tile_Mark_no_tray8.Tag = "8"
        Me.Tile_Mark_no_tray8.tHeight = TelleRio.TileHeights.TH_8
        Me.Tile_Mark_no_tray8.TileBottom = 0
        Me.Tile_Mark_no_tray8.Type = TelleRio.TileTypes.None
        '
        'Tile_Mark_tray32
        '
        Me.Tile_Mark_tray32.ACADColor = "999"
        Me.Tile_Mark_tray32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark_tray32.BackgroundImage = CType(resources.GetObject("Tile_Mark_tray32.BackgroundImage"), System.Drawing.Image)
        Me.Tile_Mark_tray32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tile_Mark_tray32.ButtonColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark_tray32.Caption = "32'' H"
        Me.Tile_Mark_tray32.Complete = False
        Me.Tile_Mark_tray32.Index = CType(0, Short)
        Me.Tile_Mark_tray32.Insert = TelleRio.PerforInsert.None2
        Me.Tile_Mark_tray32.Level = CType(0, Short)
        Me.Tile_Mark_tray32.Location = New System.Drawing.Point(12, 122)
        Me.Tile_Mark_tray32.Marktray = TelleRio.TileMarkerTray.None3
        Me.Tile_Mark_tray32.Name = "Tile_Mark_tray32"
        Me.Tile_Mark_tray32.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark_tray32.PartNumber = Nothing
        Me.Tile_Mark_tray32.Picture = CType(resources.GetObject("Tile_Mark_tray32.Picture"), System.Drawing.Image)
        Me.Tile_Mark_tray32.Place_Type = TelleRio.TileTypes.None
        Me.Tile_Mark_tray32.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_Mark_tray32.Placed = False
        Me.Tile_Mark_tray32.PlacedLeft = 0
        Me.Tile_Mark_tray32.PlacedLevel = CType(0, Short)
        Me.Tile_Mark_tray32.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark_tray32.PlacedTop = 0
        Me.Tile_Mark_tray32.Position = TelleRio.TilePositions.NA
        Me.Tile_Mark_tray32.Size = New System.Drawing.Size(105, 64)
        Me.Tile_Mark_tray32.StackOnLevel = CType(0, Short)
        Me.Tile_Mark_tray32.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.Tile_Mark_tray32.TabIndex = 67
        Me.Tile_Mark_tray32.Tag = "32"
        Me.Tile_Mark_tray32.tHeight = TelleRio.TileHeights.TH_32
        Me.Tile_Mark_tray32.TileBottom = 0
        Me.Tile_Mark_tray32.Type = TelleRio.TileTypes.None
        '
        'Tile_Mark_tray16
        '
        Me.Tile_Mark_tray16.ACADColor = "999"
        Me.Tile_Mark_tray16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark_tray16.BackgroundImage = CType(resources.GetObject("Tile_Mark_tray16.BackgroundImage"), System.Drawing.Image)
        Me.Tile_Mark_tray16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tile_Mark_tray16.ButtonColor = System.Drawing.Color.WhiteSmoke
        Me.Tile_Mark_tray16.Caption = "16'' H"
        Me.Tile_Mark_tray16.Complete = False
        Me.Tile_Mark_tray16.Index = CType(0, Short)
        Me.Tile_Mark_tray16.Insert = TelleRio.PerforInsert.None2
        Me.Tile_Mark_tray16.Level = CType(0, Short)
        Me.Tile_Mark_tray16.Location = New System.Drawing.Point(12, 69)
        Me.Tile_Mark_tray16.Marktray = TelleRio.TileMarkerTray.None3
        Me.Tile_Mark_tray16.Name = "Tile_Mark_tray16"
        Me.Tile_Mark_tray16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark_tray16.PartNumber = Nothing
        Me.Tile_Mark_tray16.Picture = CType(resources.GetObject("Tile_Mark_tray16.Picture"), System.Drawing.Image)
        Me.Tile_Mark_tray16.Place_Type = TelleRio.TileTypes.None
        Me.Tile_Mark_tray16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_Mark_tray16.Placed = False
        Me.Tile_Mark_tray16.PlacedLeft = 0
        Me.Tile_Mark_tray16.PlacedLevel = CType(0, Short)
        Me.Tile_Mark_tray16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Mark_tray16.PlacedTop = 0
        Me.Tile_Mark_tray16.Position = TelleRio.TilePositions.NA
        Me.Tile_Mark_tray16.Size = New System.Drawing.Size(105, 32)
        Me.Tile_Mark_tray16.StackOnLevel = CType(0, Short)
        Me.Tile_Mark_tray16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.Tile_Mark_tray16.TabIndex = 66
        Me.Tile_Mark_tray16.Tag = "16"
        Me.Tile_Mark_tray16.tHeight = TelleRio.TileHeights.TH_16
        Me.Tile_Mark_tray16.TileBottom = 0
        Me.Tile_Mark_tray16.Type = TelleRio.TileTypes.None
        '
        'tile_Acoustic_65_16
        '
        Me.tile_Acoustic_65_16.ACADColor = "999"
        Me.tile_Acoustic_65_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.tile_Acoustic_65_16.BackgroundImage = CType(resources.GetObject("tile_Acoustic_65_16.BackgroundImage"), System.Drawing.Image)
        Me.tile_Acoustic_65_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_Acoustic_65_16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.tile_Acoustic_65_16.Caption = "16'' H"
        Me.tile_Acoustic_65_16.Complete = False
        Me.tile_Acoustic_65_16.Index = CType(0, Short)
        Me.tile_Acoustic_65_16.Insert = TelleRio.PerforInsert.None2
        Me.tile_Acoustic_65_16.Level = CType(0, Short)
        Me.tile_Acoustic_65_16.Location = New System.Drawing.Point(12, 32)
        Me.tile_Acoustic_65_16.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_Acoustic_65_16.Name = "tile_Acoustic_65_16"
        Me.tile_Acoustic_65_16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_Acoustic_65_16.PartNumber = Nothing
        Me.tile_Acoustic_65_16.Picture = CType(resources.GetObject("tile_Acoustic_65_16.Picture"), System.Drawing.Image)
        Me.tile_Acoustic_65_16.Place_Type = TelleRio.TileTypes.None
        Me.tile_Acoustic_65_16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_Acoustic_65_16.Placed = False
        Me.tile_Acoustic_65_16.PlacedLeft = 0
        Me.tile_Acoustic_65_16.PlacedLevel = CType(0, Short)
        Me.tile_Acoustic_65_16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_Acoustic_65_16.PlacedTop = 0
        Me.tile_Acoustic_65_16.Position = TelleRio.TilePositions.NA
        Me.tile_Acoustic_65_16.Size = New System.Drawing.Size(105, 32)
        Me.tile_Acoustic_65_16.StackOnLevel = CType(0, Short)
        Me.tile_Acoustic_65_16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_Acoustic_65_16.TabIndex = 61
        Me.tile_Acoustic_65_16.Tag = "16"
        Me.tile_Acoustic_65_16.tHeight = TelleRio.TileHeights.TH_16
        Me.tile_Acoustic_65_16.TileBottom = 0
        Me.tile_Acoustic_65_16.Type = TelleRio.TileTypes.None
        '
        'tile_Acoustic_80_16
        '
        Me.tile_Acoustic_80_16.ACADColor = "999"
        Me.tile_Acoustic_80_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.tile_Acoustic_80_16.BackgroundImage = CType(resources.GetObject("tile_Acoustic_80_16.BackgroundImage"), System.Drawing.Image)
        Me.tile_Acoustic_80_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_Acoustic_80_16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.tile_Acoustic_80_16.Caption = "16'' H"
        Me.tile_Acoustic_80_16.Complete = False
        Me.tile_Acoustic_80_16.Index = CType(0, Short)
        Me.tile_Acoustic_80_16.Insert = TelleRio.PerforInsert.None2
        Me.tile_Acoustic_80_16.Level = CType(0, Short)
        Me.tile_Acoustic_80_16.Location = New System.Drawing.Point(12, 32)
        Me.tile_Acoustic_80_16.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_Acoustic_80_16.Name = "tile_Acoustic_80_16"
        Me.tile_Acoustic_80_16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_Acoustic_80_16.PartNumber = Nothing
        Me.tile_Acoustic_80_16.Picture = CType(resources.GetObject("tile_Acoustic_80_16.Picture"), System.Drawing.Image)
        Me.tile_Acoustic_80_16.Place_Type = TelleRio.TileTypes.None
        Me.tile_Acoustic_80_16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_Acoustic_80_16.Placed = False
        Me.tile_Acoustic_80_16.PlacedLeft = 0
        Me.tile_Acoustic_80_16.PlacedLevel = CType(0, Short)
        Me.tile_Acoustic_80_16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_Acoustic_80_16.PlacedTop = 0
        Me.tile_Acoustic_80_16.Position = TelleRio.TilePositions.NA
        Me.tile_Acoustic_80_16.Size = New System.Drawing.Size(105, 32)
        Me.tile_Acoustic_80_16.StackOnLevel = CType(0, Short)
        Me.tile_Acoustic_80_16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_Acoustic_80_16.TabIndex = 62
        Me.tile_Acoustic_80_16.Tag = "16"
        Me.tile_Acoustic_80_16.tHeight = TelleRio.TileHeights.TH_16
        Me.tile_Acoustic_80_16.TileBottom = 0
        Me.tile_Acoustic_80_16.Type = TelleRio.TileTypes.None
        '
        'tile_offModuleF16
        '
        Me.tile_offModuleF16.ACADColor = "999"
        Me.tile_offModuleF16.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_offModuleF16.BackgroundImage = CType(resources.GetObject("tile_offModuleF16.BackgroundImage"), System.Drawing.Image)
        Me.tile_offModuleF16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_offModuleF16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_offModuleF16.Caption = "16'' H"
        Me.tile_offModuleF16.Complete = False
        Me.tile_offModuleF16.Index = CType(0, Short)
        Me.tile_offModuleF16.Insert = TelleRio.PerforInsert.None2
        Me.tile_offModuleF16.Level = CType(0, Short)
        Me.tile_offModuleF16.Location = New System.Drawing.Point(12, 32)
        Me.tile_offModuleF16.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_offModuleF16.Name = "tile_offModuleF16"
        Me.tile_offModuleF16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_offModuleF16.PartNumber = Nothing
        Me.tile_offModuleF16.Picture = CType(resources.GetObject("tile_offModuleF16.Picture"), System.Drawing.Image)
        Me.tile_offModuleF16.Place_Type = TelleRio.TileTypes.None
        Me.tile_offModuleF16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_offModuleF16.Placed = False
        Me.tile_offModuleF16.PlacedLeft = 0
        Me.tile_offModuleF16.PlacedLevel = CType(0, Short)
        Me.tile_offModuleF16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_offModuleF16.PlacedTop = 0
        Me.tile_offModuleF16.Position = TelleRio.TilePositions.NA
        Me.tile_offModuleF16.Size = New System.Drawing.Size(105, 32)
        Me.tile_offModuleF16.StackOnLevel = CType(0, Short)
        Me.tile_offModuleF16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_offModuleF16.TabIndex = 61
        Me.tile_offModuleF16.Tag = "16"
        Me.tile_offModuleF16.tHeight = TelleRio.TileHeights.TH_16
        Me.tile_offModuleF16.TileBottom = 0
        Me.tile_offModuleF16.Type = TelleRio.TileTypes.None
        '
        'tile_offModuleP16
        '
        Me.tile_offModuleP16.ACADColor = "999"
        Me.tile_offModuleP16.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_offModuleP16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_offModuleP16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_offModuleP16.Caption = "16'' H"
        Me.tile_offModuleP16.Complete = False
        Me.tile_offModuleP16.Index = CType(0, Short)
        Me.tile_offModuleP16.Insert = TelleRio.PerforInsert.None2
        Me.tile_offModuleP16.Level = CType(0, Short)
        Me.tile_offModuleP16.Location = New System.Drawing.Point(12, 32)
        Me.tile_offModuleP16.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_offModuleP16.Name = "tile_offModuleP16"
        Me.tile_offModuleP16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_offModuleP16.PartNumber = Nothing
        Me.tile_offModuleP16.Picture = Nothing
        Me.tile_offModuleP16.Place_Type = TelleRio.TileTypes.None
        Me.tile_offModuleP16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_offModuleP16.Placed = False
        Me.tile_offModuleP16.PlacedLeft = 0
        Me.tile_offModuleP16.PlacedLevel = CType(0, Short)
        Me.tile_offModuleP16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_offModuleP16.PlacedTop = 0
        Me.tile_offModuleP16.Position = TelleRio.TilePositions.NA
        Me.tile_offModuleP16.Size = New System.Drawing.Size(105, 32)
        Me.tile_offModuleP16.StackOnLevel = CType(0, Short)
        Me.tile_offModuleP16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.Steel
        Me.tile_offModuleP16.TabIndex = 33
        Me.tile_offModuleP16.Tag = "16"
        Me.tile_offModuleP16.tHeight = TelleRio.TileHeights.TH_16
        Me.tile_offModuleP16.TileBottom = 0
        Me.tile_offModuleP16.Type = TelleRio.TileTypes.None
        '
        'tile_offModuleL8
        '
        Me.tile_offModuleL8.ACADColor = "999"
        Me.tile_offModuleL8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_offModuleL8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_offModuleL8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_offModuleL8.Caption = "08'' H"
        Me.tile_offModuleL8.Complete = False
        Me.tile_offModuleL8.Index = CType(0, Short)
        Me.tile_offModuleL8.Insert = TelleRio.PerforInsert.None2
        Me.tile_offModuleL8.Level = CType(0, Short)
        Me.tile_offModuleL8.Location = New System.Drawing.Point(12, 32)
        Me.tile_offModuleL8.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_offModuleL8.Name = "tile_offModuleL8"
        Me.tile_offModuleL8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_offModuleL8.PartNumber = Nothing
        Me.tile_offModuleL8.Picture = Nothing
        Me.tile_offModuleL8.Place_Type = TelleRio.TileTypes.None
        Me.tile_offModuleL8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_offModuleL8.Placed = False
        Me.tile_offModuleL8.PlacedLeft = 0
        Me.tile_offModuleL8.PlacedLevel = CType(0, Short)
        Me.tile_offModuleL8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_offModuleL8.PlacedTop = 0
        Me.tile_offModuleL8.Position = TelleRio.TilePositions.NA
        Me.tile_offModuleL8.Size = New System.Drawing.Size(105, 16)
        Me.tile_offModuleL8.StackOnLevel = CType(0, Short)
        Me.tile_offModuleL8.SurfaceMaterial = TelleRio.TileSurfaceMaterial.Steel
        Me.tile_offModuleL8.TabIndex = 61
        Me.tile_offModuleL8.Tag = "8"
        Me.tile_offModuleL8.tHeight = TelleRio.TileHeights.TH_8
        Me.tile_offModuleL8.TileBottom = 0
        Me.tile_offModuleL8.Type = TelleRio.TileTypes.None
        '
        'tile_WindowMid16
        '
        Me.tile_WindowMid16.ACADColor = "999"
        Me.tile_WindowMid16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tile_WindowMid16.BackgroundImage = CType(resources.GetObject("tile_WindowMid16.BackgroundImage"), System.Drawing.Image)
        Me.tile_WindowMid16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_WindowMid16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tile_WindowMid16.Caption = "16'' H"
        Me.tile_WindowMid16.Complete = False
        Me.tile_WindowMid16.Index = CType(0, Short)
        Me.tile_WindowMid16.Insert = TelleRio.PerforInsert.None2
        Me.tile_WindowMid16.Level = CType(0, Short)
        Me.tile_WindowMid16.Location = New System.Drawing.Point(10, 32)
        Me.tile_WindowMid16.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_WindowMid16.Name = "tile_WindowMid16"
        Me.tile_WindowMid16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_WindowMid16.PartNumber = Nothing
        Me.tile_WindowMid16.Picture = CType(resources.GetObject("tile_WindowMid16.Picture"), System.Drawing.Image)
        Me.tile_WindowMid16.Place_Type = TelleRio.TileTypes.None
        Me.tile_WindowMid16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_WindowMid16.Placed = False
        Me.tile_WindowMid16.PlacedLeft = 0
        Me.tile_WindowMid16.PlacedLevel = CType(0, Short)
        Me.tile_WindowMid16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_WindowMid16.PlacedTop = 0
        Me.tile_WindowMid16.Position = TelleRio.TilePositions.NA
        Me.tile_WindowMid16.Size = New System.Drawing.Size(105, 32)
        Me.tile_WindowMid16.StackOnLevel = CType(0, Short)
        Me.tile_WindowMid16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_WindowMid16.TabIndex = 51
        Me.tile_WindowMid16.Tag = "16"
        Me.tile_WindowMid16.tHeight = TelleRio.TileHeights.TH_16
        Me.tile_WindowMid16.TileBottom = 0
        Me.tile_WindowMid16.Type = TelleRio.TileTypes.None
        '
        'tile_WindowMid24
        '
        Me.tile_WindowMid24.ACADColor = "999"
        Me.tile_WindowMid24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tile_WindowMid24.BackgroundImage = CType(resources.GetObject("tile_WindowMid24.BackgroundImage"), System.Drawing.Image)
        Me.tile_WindowMid24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_WindowMid24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tile_WindowMid24.Caption = "24'' H"
        Me.tile_WindowMid24.Complete = False
        Me.tile_WindowMid24.Index = CType(0, Short)
        Me.tile_WindowMid24.Insert = TelleRio.PerforInsert.None2
        Me.tile_WindowMid24.Level = CType(0, Short)
        Me.tile_WindowMid24.Location = New System.Drawing.Point(10, 122)
        Me.tile_WindowMid24.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_WindowMid24.Name = "tile_WindowMid24"
        Me.tile_WindowMid24.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_WindowMid24.PartNumber = Nothing
        Me.tile_WindowMid24.Picture = CType(resources.GetObject("tile_WindowMid24.Picture"), System.Drawing.Image)
        Me.tile_WindowMid24.Place_Type = TelleRio.TileTypes.None
        Me.tile_WindowMid24.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_WindowMid24.Placed = False
        Me.tile_WindowMid24.PlacedLeft = 0
        Me.tile_WindowMid24.PlacedLevel = CType(0, Short)
        Me.tile_WindowMid24.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_WindowMid24.PlacedTop = 0
        Me.tile_WindowMid24.Position = TelleRio.TilePositions.NA
        Me.tile_WindowMid24.Size = New System.Drawing.Size(105, 48)
        Me.tile_WindowMid24.StackOnLevel = CType(0, Short)
        Me.tile_WindowMid24.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_WindowMid24.TabIndex = 50
        Me.tile_WindowMid24.Tag = "24"
        Me.tile_WindowMid24.tHeight = TelleRio.TileHeights.TH_24
        Me.tile_WindowMid24.TileBottom = 0
        Me.tile_WindowMid24.Type = TelleRio.TileTypes.None
        '
        'tile_OpenMid64
        '
        Me.tile_OpenMid64.ACADColor = "999"
        Me.tile_OpenMid64.BackColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenMid64.BackgroundImage = CType(resources.GetObject("tile_OpenMid64.BackgroundImage"), System.Drawing.Image)
        Me.tile_OpenMid64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_OpenMid64.ButtonColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenMid64.Caption = "64'' H"
        Me.tile_OpenMid64.Complete = False
        Me.tile_OpenMid64.Index = CType(0, Short)
        Me.tile_OpenMid64.Insert = TelleRio.PerforInsert.None2
        Me.tile_OpenMid64.Level = CType(0, Short)
        Me.tile_OpenMid64.Location = New System.Drawing.Point(10, 128)
        Me.tile_OpenMid64.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_OpenMid64.Name = "tile_OpenMid64"
        Me.tile_OpenMid64.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenMid64.PartNumber = Nothing
        Me.tile_OpenMid64.Picture = CType(resources.GetObject("tile_OpenMid64.Picture"), System.Drawing.Image)
        Me.tile_OpenMid64.Place_Type = TelleRio.TileTypes.None
        Me.tile_OpenMid64.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_OpenMid64.Placed = False
        Me.tile_OpenMid64.PlacedLeft = 0
        Me.tile_OpenMid64.PlacedLevel = CType(0, Short)
        Me.tile_OpenMid64.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenMid64.PlacedTop = 0
        Me.tile_OpenMid64.Position = TelleRio.TilePositions.NA
        Me.tile_OpenMid64.Size = New System.Drawing.Size(105, 128)
        Me.tile_OpenMid64.StackOnLevel = CType(0, Short)
        Me.tile_OpenMid64.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_OpenMid64.TabIndex = 65
        Me.tile_OpenMid64.Tag = "64"
        Me.tile_OpenMid64.tHeight = TelleRio.TileHeights.TH_64
        Me.tile_OpenMid64.TileBottom = 0
        Me.tile_OpenMid64.Type = TelleRio.TileTypes.None
        '
        'tile_OpenMid32
        '
        Me.tile_OpenMid32.ACADColor = "999"
        Me.tile_OpenMid32.BackColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenMid32.BackgroundImage = CType(resources.GetObject("tile_OpenMid32.BackgroundImage"), System.Drawing.Image)
        Me.tile_OpenMid32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_OpenMid32.ButtonColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenMid32.Caption = "32'' H"
        Me.tile_OpenMid32.Complete = False
        Me.tile_OpenMid32.Index = CType(0, Short)
        Me.tile_OpenMid32.Insert = TelleRio.PerforInsert.None2
        Me.tile_OpenMid32.Level = CType(0, Short)
        Me.tile_OpenMid32.Location = New System.Drawing.Point(130, 32)
        Me.tile_OpenMid32.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_OpenMid32.Name = "tile_OpenMid32"
        Me.tile_OpenMid32.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenMid32.PartNumber = Nothing
        Me.tile_OpenMid32.Picture = CType(resources.GetObject("tile_OpenMid32.Picture"), System.Drawing.Image)
        Me.tile_OpenMid32.Place_Type = TelleRio.TileTypes.None
        Me.tile_OpenMid32.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_OpenMid32.Placed = False
        Me.tile_OpenMid32.PlacedLeft = 0
        Me.tile_OpenMid32.PlacedLevel = CType(0, Short)
        Me.tile_OpenMid32.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenMid32.PlacedTop = 0
        Me.tile_OpenMid32.Position = TelleRio.TilePositions.NA

    End Sub

End Class
