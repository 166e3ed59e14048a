Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.tile_CladdingV38.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CladdingV38.Level = CType(0, Short)
        Me.tile_CladdingV38.Location = New System.Drawing.Point(130, 180)
        Me.tile_CladdingV38.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CladdingV38.Name = "tile_CladdingV38"
        Me.tile_CladdingV38.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingV38.PartNumber = Nothing
        Me.tile_CladdingV38.Picture = CType(resources.GetObject("tile_CladdingV38.Picture"), System.Drawing.Image)
        Me.tile_CladdingV38.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.tile_CladdingV38.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CladdingV38.Placed = False
        Me.tile_CladdingV38.PlacedLeft = 0
        Me.tile_CladdingV38.PlacedLevel = CType(0, Short)
        Me.tile_CladdingV38.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingV38.PlacedTop = 0
        Me.tile_CladdingV38.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CladdingV38.Size = New System.Drawing.Size(105, 76)
        Me.tile_CladdingV38.StackOnLevel = CType(0, Short)
        Me.tile_CladdingV38.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.tile_CladdingV38.TabIndex = 73
        Me.tile_CladdingV38.Tag = "38"
        Me.tile_CladdingV38.tHeight = CYDEVEL.TelleRio.TileHeights.TH_38
        Me.tile_CladdingV38.TileBottom = 0
        Me.tile_CladdingV38.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CladdingV24
        '
        Me.tile_CladdingV24.ACADColor = "999"
        Me.tile_CladdingV24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingV24.BackgroundImage = CType(resources.GetObject("tile_CladdingV24.BackgroundImage"), System.Drawing.Image)
        Me.tile_CladdingV24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_CladdingV24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingV24.Caption = "24'' H"
        Me.tile_CladdingV24.Complete = False
        Me.tile_CladdingV24.Index = CType(0, Short)
        Me.tile_CladdingV24.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CladdingV24.Level = CType(0, Short)
        Me.tile_CladdingV24.Location = New System.Drawing.Point(10, 122)
        Me.tile_CladdingV24.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CladdingV24.Name = "tile_CladdingV24"
        Me.tile_CladdingV24.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingV24.PartNumber = Nothing
        Me.tile_CladdingV24.Picture = CType(resources.GetObject("tile_CladdingV24.Picture"), System.Drawing.Image)
        Me.tile_CladdingV24.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.tile_CladdingV24.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CladdingV24.Placed = False
        Me.tile_CladdingV24.PlacedLeft = 0
        Me.tile_CladdingV24.PlacedLevel = CType(0, Short)
        Me.tile_CladdingV24.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingV24.PlacedTop = 0
        Me.tile_CladdingV24.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CladdingV24.Size = New System.Drawing.Size(105, 48)
        Me.tile_CladdingV24.StackOnLevel = CType(0, Short)
        Me.tile_CladdingV24.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.tile_CladdingV24.TabIndex = 71
        Me.tile_CladdingV24.Tag = "24"
        Me.tile_CladdingV24.tHeight = CYDEVEL.TelleRio.TileHeights.TH_24
        Me.tile_CladdingV24.TileBottom = 0
        Me.tile_CladdingV24.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CladdingV32
        '
        Me.tile_CladdingV32.ACADColor = "999"
        Me.tile_CladdingV32.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingV32.BackgroundImage = CType(resources.GetObject("tile_CladdingV32.BackgroundImage"), System.Drawing.Image)
        Me.tile_CladdingV32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_CladdingV32.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingV32.Caption = "32'' H"
        Me.tile_CladdingV32.Complete = False
        Me.tile_CladdingV32.Index = CType(0, Short)
        Me.tile_CladdingV32.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CladdingV32.Level = CType(0, Short)
        Me.tile_CladdingV32.Location = New System.Drawing.Point(130, 32)
        Me.tile_CladdingV32.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CladdingV32.Name = "tile_CladdingV32"
        Me.tile_CladdingV32.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingV32.PartNumber = Nothing
        Me.tile_CladdingV32.Picture = CType(resources.GetObject("tile_CladdingV32.Picture"), System.Drawing.Image)
        Me.tile_CladdingV32.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.tile_CladdingV32.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CladdingV32.Placed = False
        Me.tile_CladdingV32.PlacedLeft = 0
        Me.tile_CladdingV32.PlacedLevel = CType(0, Short)
        Me.tile_CladdingV32.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingV32.PlacedTop = 0
        Me.tile_CladdingV32.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CladdingV32.Size = New System.Drawing.Size(105, 64)
        Me.tile_CladdingV32.StackOnLevel = CType(0, Short)
        Me.tile_CladdingV32.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.tile_CladdingV32.TabIndex = 72
        Me.tile_CladdingV32.Tag = "32"
        Me.tile_CladdingV32.tHeight = CYDEVEL.TelleRio.TileHeights.TH_32
        Me.tile_CladdingV32.TileBottom = 0
        Me.tile_CladdingV32.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CladdingV16
        '
        Me.tile_CladdingV16.ACADColor = "999"
        Me.tile_CladdingV16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingV16.BackgroundImage = CType(resources.GetObject("tile_CladdingV16.BackgroundImage"), System.Drawing.Image)
        Me.tile_CladdingV16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_CladdingV16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingV16.Caption = "16'' H"
        Me.tile_CladdingV16.Complete = False
        Me.tile_CladdingV16.Index = CType(0, Short)
        Me.tile_CladdingV16.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CladdingV16.Level = CType(0, Short)
        Me.tile_CladdingV16.Location = New System.Drawing.Point(10, 32)
        Me.tile_CladdingV16.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CladdingV16.Name = "tile_CladdingV16"
        Me.tile_CladdingV16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingV16.PartNumber = Nothing
        Me.tile_CladdingV16.Picture = CType(resources.GetObject("tile_CladdingV16.Picture"), System.Drawing.Image)
        Me.tile_CladdingV16.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.tile_CladdingV16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CladdingV16.Placed = False
        Me.tile_CladdingV16.PlacedLeft = 0
        Me.tile_CladdingV16.PlacedLevel = CType(0, Short)
        Me.tile_CladdingV16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingV16.PlacedTop = 0
        Me.tile_CladdingV16.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CladdingV16.Size = New System.Drawing.Size(105, 32)
        Me.tile_CladdingV16.StackOnLevel = CType(0, Short)
        Me.tile_CladdingV16.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.tile_CladdingV16.TabIndex = 70
        Me.tile_CladdingV16.Tag = "16"
        Me.tile_CladdingV16.tHeight = CYDEVEL.TelleRio.TileHeights.TH_16
        Me.tile_CladdingV16.TileBottom = 0
        Me.tile_CladdingV16.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CladdingVMS30
        '
        Me.tile_CladdingVMS30.ACADColor = "999"
        Me.tile_CladdingVMS30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingVMS30.BackgroundImage = CType(resources.GetObject("tile_CladdingVMS30.BackgroundImage"), System.Drawing.Image)
        Me.tile_CladdingVMS30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_CladdingVMS30.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingVMS30.Caption = "54'' H"
        Me.tile_CladdingVMS30.Complete = False
        Me.tile_CladdingVMS30.Index = CType(0, Short)
        Me.tile_CladdingVMS30.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CladdingVMS30.Level = CType(0, Short)
        Me.tile_CladdingVMS30.Location = New System.Drawing.Point(10, 140)
        Me.tile_CladdingVMS30.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CladdingVMS30.Name = "tile_CladdingVMS30"
        Me.tile_CladdingVMS30.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingVMS30.PartNumber = Nothing
        Me.tile_CladdingVMS30.Picture = CType(resources.GetObject("tile_CladdingVMS30.Picture"), System.Drawing.Image)
        Me.tile_CladdingVMS30.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.tile_CladdingVMS30.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CladdingVMS30.Placed = False
        Me.tile_CladdingVMS30.PlacedLeft = 0
        Me.tile_CladdingVMS30.PlacedLevel = CType(0, Short)
        Me.tile_CladdingVMS30.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingVMS30.PlacedTop = 0
        Me.tile_CladdingVMS30.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CladdingVMS30.Size = New System.Drawing.Size(105, 108)
        Me.tile_CladdingVMS30.StackOnLevel = CType(0, Short)
        Me.tile_CladdingVMS30.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.tile_CladdingVMS30.TabIndex = 80
        Me.tile_CladdingVMS30.Tag = "54"
        Me.tile_CladdingVMS30.tHeight = CYDEVEL.TelleRio.TileHeights.TH_54
        Me.tile_CladdingVMS30.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.tile_CladdingVMS30, "54'' H")
        Me.tile_CladdingVMS30.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CladdingVMS38
        '
        Me.tile_CladdingVMS38.ACADColor = "999"
        Me.tile_CladdingVMS38.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingVMS38.BackgroundImage = CType(resources.GetObject("tile_CladdingVMS38.BackgroundImage"), System.Drawing.Image)
        Me.tile_CladdingVMS38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_CladdingVMS38.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingVMS38.Caption = "70'' H"
        Me.tile_CladdingVMS38.Complete = False
        Me.tile_CladdingVMS38.Index = CType(0, Short)
        Me.tile_CladdingVMS38.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CladdingVMS38.Level = CType(0, Short)
        Me.tile_CladdingVMS38.Location = New System.Drawing.Point(250, 32)
        Me.tile_CladdingVMS38.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CladdingVMS38.Name = "tile_CladdingVMS38"
        Me.tile_CladdingVMS38.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingVMS38.PartNumber = Nothing
        Me.tile_CladdingVMS38.Picture = CType(resources.GetObject("tile_CladdingVMS38.Picture"), System.Drawing.Image)
        Me.tile_CladdingVMS38.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.tile_CladdingVMS38.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CladdingVMS38.Placed = False
        Me.tile_CladdingVMS38.PlacedLeft = 0
        Me.tile_CladdingVMS38.PlacedLevel = CType(0, Short)
        Me.tile_CladdingVMS38.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingVMS38.PlacedTop = 0
        Me.tile_CladdingVMS38.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CladdingVMS38.Size = New System.Drawing.Size(105, 140)
        Me.tile_CladdingVMS38.StackOnLevel = CType(0, Short)
        Me.tile_CladdingVMS38.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.tile_CladdingVMS38.TabIndex = 79
        Me.tile_CladdingVMS38.Tag = "70"
        Me.tile_CladdingVMS38.tHeight = CYDEVEL.TelleRio.TileHeights.TH_70
        Me.tile_CladdingVMS38.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.tile_CladdingVMS38, "70'' H")
        Me.tile_CladdingVMS38.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CladdingVMS32
        '
        Me.tile_CladdingVMS32.ACADColor = "999"
        Me.tile_CladdingVMS32.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingVMS32.BackgroundImage = CType(resources.GetObject("tile_CladdingVMS32.BackgroundImage"), System.Drawing.Image)
        Me.tile_CladdingVMS32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_CladdingVMS32.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingVMS32.Caption = "62'' H"
        Me.tile_CladdingVMS32.Complete = False
        Me.tile_CladdingVMS32.Index = CType(0, Short)
        Me.tile_CladdingVMS32.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CladdingVMS32.Level = CType(0, Short)
        Me.tile_CladdingVMS32.Location = New System.Drawing.Point(130, 32)
        Me.tile_CladdingVMS32.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CladdingVMS32.Name = "tile_CladdingVMS32"
        Me.tile_CladdingVMS32.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingVMS32.PartNumber = Nothing
        Me.tile_CladdingVMS32.Picture = CType(resources.GetObject("tile_CladdingVMS32.Picture"), System.Drawing.Image)
        Me.tile_CladdingVMS32.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.tile_CladdingVMS32.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CladdingVMS32.Placed = False
        Me.tile_CladdingVMS32.PlacedLeft = 0
        Me.tile_CladdingVMS32.PlacedLevel = CType(0, Short)
        Me.tile_CladdingVMS32.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingVMS32.PlacedTop = 0
        Me.tile_CladdingVMS32.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CladdingVMS32.Size = New System.Drawing.Size(105, 124)
        Me.tile_CladdingVMS32.StackOnLevel = CType(0, Short)
        Me.tile_CladdingVMS32.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.tile_CladdingVMS32.TabIndex = 78
        Me.tile_CladdingVMS32.Tag = "62"
        Me.tile_CladdingVMS32.tHeight = CYDEVEL.TelleRio.TileHeights.TH_62
        Me.tile_CladdingVMS32.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.tile_CladdingVMS32, "62'' H")
        Me.tile_CladdingVMS32.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CladdingVMS24
        '
        Me.tile_CladdingVMS24.ACADColor = "999"
        Me.tile_CladdingVMS24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingVMS24.BackgroundImage = CType(resources.GetObject("tile_CladdingVMS24.BackgroundImage"), System.Drawing.Image)
        Me.tile_CladdingVMS24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_CladdingVMS24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CladdingVMS24.Caption = "46'' H"
        Me.tile_CladdingVMS24.Complete = False
        Me.tile_CladdingVMS24.Index = CType(0, Short)
        Me.tile_CladdingVMS24.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CladdingVMS24.Level = CType(0, Short)
        Me.tile_CladdingVMS24.Location = New System.Drawing.Point(10, 32)
        Me.tile_CladdingVMS24.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CladdingVMS24.Name = "tile_CladdingVMS24"
        Me.tile_CladdingVMS24.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingVMS24.PartNumber = Nothing
        Me.tile_CladdingVMS24.Picture = CType(resources.GetObject("tile_CladdingVMS24.Picture"), System.Drawing.Image)
        Me.tile_CladdingVMS24.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.tile_CladdingVMS24.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CladdingVMS24.Placed = False
        Me.tile_CladdingVMS24.PlacedLeft = 0
        Me.tile_CladdingVMS24.PlacedLevel = CType(0, Short)
        Me.tile_CladdingVMS24.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CladdingVMS24.PlacedTop = 0
        Me.tile_CladdingVMS24.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CladdingVMS24.Size = New System.Drawing.Size(105, 92)
        Me.tile_CladdingVMS24.StackOnLevel = CType(0, Short)
        Me.tile_CladdingVMS24.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.tile_CladdingVMS24.TabIndex = 77
        Me.tile_CladdingVMS24.Tag = "46"
        Me.tile_CladdingVMS24.tHeight = CYDEVEL.TelleRio.TileHeights.TH_46
        Me.tile_CladdingVMS24.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.tile_CladdingVMS24, "46'' H")
        Me.tile_CladdingVMS24.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CableF8
        '
        Me.tile_CableF8.ACADColor = "999"
        Me.tile_CableF8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_CableF8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_CableF8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_CableF8.Caption = "08'' H"
        Me.tile_CableF8.Complete = False
        Me.tile_CableF8.Index = CType(0, Short)
        Me.tile_CableF8.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CableF8.Level = CType(0, Short)
        Me.tile_CableF8.Location = New System.Drawing.Point(10, 32)
        Me.tile_CableF8.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CableF8.Name = "tile_CableF8"
        Me.tile_CableF8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableF8.PartNumber = Nothing
        Me.tile_CableF8.Picture = Nothing
        Me.tile_CableF8.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.tile_CableF8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CableF8.Placed = False
        Me.tile_CableF8.PlacedLeft = 0
        Me.tile_CableF8.PlacedLevel = CType(0, Short)
        Me.tile_CableF8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableF8.PlacedTop = 0
        Me.tile_CableF8.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CableF8.Size = New System.Drawing.Size(105, 16)
        Me.tile_CableF8.StackOnLevel = CType(0, Short)
        Me.tile_CableF8.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.tile_CableF8.TabIndex = 50
        Me.tile_CableF8.Tag = "8"
        Me.tile_CableF8.tHeight = CYDEVEL.TelleRio.TileHeights.TH_8
        Me.tile_CableF8.TileBottom = 0
        Me.tile_CableF8.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CableG8
        '
        Me.tile_CableG8.ACADColor = "999"
        Me.tile_CableG8.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CableG8.BackgroundImage = CType(resources.GetObject("tile_CableG8.BackgroundImage"), System.Drawing.Image)
        Me.tile_CableG8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_CableG8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CableG8.Caption = "08'' H"
        Me.tile_CableG8.Complete = False
        Me.tile_CableG8.Index = CType(0, Short)
        Me.tile_CableG8.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CableG8.Level = CType(0, Short)
        Me.tile_CableG8.Location = New System.Drawing.Point(10, 32)
        Me.tile_CableG8.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CableG8.Name = "tile_CableG8"
        Me.tile_CableG8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableG8.PartNumber = Nothing
        Me.tile_CableG8.Picture = CType(resources.GetObject("tile_CableG8.Picture"), System.Drawing.Image)
        Me.tile_CableG8.Place_Type = CYDEVEL.TelleRio.TileTypes.Off_Module_Upper
        Me.tile_CableG8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CableG8.Placed = False
        Me.tile_CableG8.PlacedLeft = 0
        Me.tile_CableG8.PlacedLevel = CType(0, Short)
        Me.tile_CableG8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableG8.PlacedTop = 0
        Me.tile_CableG8.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CableG8.Size = New System.Drawing.Size(105, 16)
        Me.tile_CableG8.StackOnLevel = CType(0, Short)
        Me.tile_CableG8.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.Steel
        Me.tile_CableG8.TabIndex = 30
        Me.tile_CableG8.Tag = "8"
        Me.tile_CableG8.tHeight = CYDEVEL.TelleRio.TileHeights.TH_8
        Me.tile_CableG8.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.tile_CableG8, "8'' H")
        Me.tile_CableG8.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CableP8
        '
        Me.tile_CableP8.ACADColor = "999"
        Me.tile_CableP8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_CableP8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_CableP8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_CableP8.Caption = "08'' H"
        Me.tile_CableP8.Complete = False
        Me.tile_CableP8.Index = CType(0, Short)
        Me.tile_CableP8.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CableP8.Level = CType(0, Short)
        Me.tile_CableP8.Location = New System.Drawing.Point(10, 32)
        Me.tile_CableP8.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CableP8.Name = "tile_CableP8"
        Me.tile_CableP8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableP8.PartNumber = Nothing
        Me.tile_CableP8.Picture = Nothing
        Me.tile_CableP8.Place_Type = CYDEVEL.TelleRio.TileTypes.Off_Module_Upper
        Me.tile_CableP8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CableP8.Placed = False
        Me.tile_CableP8.PlacedLeft = 0
        Me.tile_CableP8.PlacedLevel = CType(0, Short)
        Me.tile_CableP8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableP8.PlacedTop = 0
        Me.tile_CableP8.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CableP8.Size = New System.Drawing.Size(105, 16)
        Me.tile_CableP8.StackOnLevel = CType(0, Short)
        Me.tile_CableP8.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.Steel
        Me.tile_CableP8.TabIndex = 32
        Me.tile_CableP8.Tag = "8"
        Me.tile_CableP8.tHeight = CYDEVEL.TelleRio.TileHeights.TH_8
        Me.tile_CableP8.TileBottom = 0
        Me.tile_CableP8.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CableCF8
        '
        Me.tile_CableCF8.ACADColor = "999"
        Me.tile_CableCF8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_CableCF8.BackgroundImage = CType(resources.GetObject("tile_CableCF8.BackgroundImage"), System.Drawing.Image)
        Me.tile_CableCF8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_CableCF8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_CableCF8.Caption = "08'' H"
        Me.tile_CableCF8.Complete = False
        Me.tile_CableCF8.Index = CType(0, Short)
        Me.tile_CableCF8.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CableCF8.Level = CType(0, Short)
        Me.tile_CableCF8.Location = New System.Drawing.Point(10, 32)
        Me.tile_CableCF8.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CableCF8.Name = "tile_CableCF8"
        Me.tile_CableCF8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableCF8.PartNumber = Nothing
        Me.tile_CableCF8.Picture = CType(resources.GetObject("tile_CableCF8.Picture"), System.Drawing.Image)
        Me.tile_CableCF8.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.tile_CableCF8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CableCF8.Placed = False
        Me.tile_CableCF8.PlacedLeft = 0
        Me.tile_CableCF8.PlacedLevel = CType(0, Short)
        Me.tile_CableCF8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableCF8.PlacedTop = 0
        Me.tile_CableCF8.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CableCF8.Size = New System.Drawing.Size(105, 16)
        Me.tile_CableCF8.StackOnLevel = CType(0, Short)
        Me.tile_CableCF8.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.tile_CableCF8.TabIndex = 52
        Me.tile_CableCF8.Tag = "8"
        Me.tile_CableCF8.tHeight = CYDEVEL.TelleRio.TileHeights.TH_8
        Me.tile_CableCF8.TileBottom = 0
        Me.tile_CableCF8.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CableCG8
        '
        Me.tile_CableCG8.ACADColor = "999"
        Me.tile_CableCG8.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CableCG8.BackgroundImage = CType(resources.GetObject("tile_CableCG8.BackgroundImage"), System.Drawing.Image)
        Me.tile_CableCG8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_CableCG8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_CableCG8.Caption = "08'' H"
        Me.tile_CableCG8.Complete = False
        Me.tile_CableCG8.Index = CType(0, Short)
        Me.tile_CableCG8.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CableCG8.Level = CType(0, Short)
        Me.tile_CableCG8.Location = New System.Drawing.Point(10, 32)
        Me.tile_CableCG8.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CableCG8.Name = "tile_CableCG8"
        Me.tile_CableCG8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableCG8.PartNumber = Nothing
        Me.tile_CableCG8.Picture = CType(resources.GetObject("tile_CableCG8.Picture"), System.Drawing.Image)
        Me.tile_CableCG8.Place_Type = CYDEVEL.TelleRio.TileTypes.Off_Module_Upper
        Me.tile_CableCG8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CableCG8.Placed = False
        Me.tile_CableCG8.PlacedLeft = 0
        Me.tile_CableCG8.PlacedLevel = CType(0, Short)
        Me.tile_CableCG8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableCG8.PlacedTop = 0
        Me.tile_CableCG8.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CableCG8.Size = New System.Drawing.Size(105, 16)
        Me.tile_CableCG8.StackOnLevel = CType(0, Short)
        Me.tile_CableCG8.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.Steel
        Me.tile_CableCG8.TabIndex = 46
        Me.tile_CableCG8.Tag = "8"
        Me.tile_CableCG8.tHeight = CYDEVEL.TelleRio.TileHeights.TH_8
        Me.tile_CableCG8.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.tile_CableCG8, "8'' H")
        Me.tile_CableCG8.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CableCP8
        '
        Me.tile_CableCP8.ACADColor = "999"
        Me.tile_CableCP8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_CableCP8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_CableCP8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_CableCP8.Caption = "08'' H"
        Me.tile_CableCP8.Complete = False
        Me.tile_CableCP8.Index = CType(0, Short)
        Me.tile_CableCP8.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CableCP8.Level = CType(0, Short)
        Me.tile_CableCP8.Location = New System.Drawing.Point(10, 32)
        Me.tile_CableCP8.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CableCP8.Name = "tile_CableCP8"
        Me.tile_CableCP8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableCP8.PartNumber = Nothing
        Me.tile_CableCP8.Picture = Nothing
        Me.tile_CableCP8.Place_Type = CYDEVEL.TelleRio.TileTypes.Off_Module_Upper
        Me.tile_CableCP8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CableCP8.Placed = False
        Me.tile_CableCP8.PlacedLeft = 0
        Me.tile_CableCP8.PlacedLevel = CType(0, Short)
        Me.tile_CableCP8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableCP8.PlacedTop = 0
        Me.tile_CableCP8.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CableCP8.Size = New System.Drawing.Size(105, 16)
        Me.tile_CableCP8.StackOnLevel = CType(0, Short)
        Me.tile_CableCP8.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.Steel
        Me.tile_CableCP8.TabIndex = 33
        Me.tile_CableCP8.Tag = "8"
        Me.tile_CableCP8.tHeight = CYDEVEL.TelleRio.TileHeights.TH_8
        Me.tile_CableCP8.TileBottom = 0
        Me.tile_CableCP8.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'tile_CableCM8
        '
        Me.tile_CableCM8.ACADColor = "999"
        Me.tile_CableCM8.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.tile_CableCM8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_CableCM8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.tile_CableCM8.Caption = "08'' H"
        Me.tile_CableCM8.Complete = False
        Me.tile_CableCM8.Index = CType(0, Short)
        Me.tile_CableCM8.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.tile_CableCM8.Level = CType(0, Short)
        Me.tile_CableCM8.Location = New System.Drawing.Point(10, 32)
        Me.tile_CableCM8.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.tile_CableCM8.Name = "tile_CableCM8"
        Me.tile_CableCM8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableCM8.PartNumber = Nothing
        Me.tile_CableCM8.Picture = Nothing
        Me.tile_CableCM8.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.tile_CableCM8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_CableCM8.Placed = False
        Me.tile_CableCM8.PlacedLeft = 0
        Me.tile_CableCM8.PlacedLevel = CType(0, Short)
        Me.tile_CableCM8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_CableCM8.PlacedTop = 0
        Me.tile_CableCM8.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.tile_CableCM8.Size = New System.Drawing.Size(105, 16)
        Me.tile_CableCM8.StackOnLevel = CType(0, Short)
        Me.tile_CableCM8.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.tile_CableCM8.TabIndex = 52
        Me.tile_CableCM8.Tag = "8"
        Me.tile_CableCM8.tHeight = CYDEVEL.TelleRio.TileHeights.TH_8
        Me.tile_CableCM8.TileBottom = 0
        Me.tile_CableCM8.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'Tile_Rail16
        '
        Me.Tile_Rail16.ACADColor = "999"
        Me.Tile_Rail16.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_Rail16.BackgroundImage = CType(resources.GetObject("Tile_Rail16.BackgroundImage"), System.Drawing.Image)
        Me.Tile_Rail16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Tile_Rail16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_Rail16.Caption = "16'' H"
        Me.Tile_Rail16.Complete = False
        Me.Tile_Rail16.Index = CType(0, Short)
        Me.Tile_Rail16.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.Tile_Rail16.Level = CType(0, Short)
        Me.Tile_Rail16.Location = New System.Drawing.Point(10, 69)
        Me.Tile_Rail16.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.Tile_Rail16.Name = "Tile_Rail16"
        Me.Tile_Rail16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Rail16.PartNumber = Nothing
        Me.Tile_Rail16.Picture = CType(resources.GetObject("Tile_Rail16.Picture"), System.Drawing.Image)
        Me.Tile_Rail16.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.Tile_Rail16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_Rail16.Placed = False
        Me.Tile_Rail16.PlacedLeft = 0
        Me.Tile_Rail16.PlacedLevel = CType(0, Short)
        Me.Tile_Rail16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Rail16.PlacedTop = 0
        Me.Tile_Rail16.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.Tile_Rail16.Size = New System.Drawing.Size(105, 32)
        Me.Tile_Rail16.StackOnLevel = CType(0, Short)
        Me.Tile_Rail16.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.Tile_Rail16.TabIndex = 27
        Me.Tile_Rail16.Tag = "16"
        Me.Tile_Rail16.tHeight = CYDEVEL.TelleRio.TileHeights.TH_16
        Me.Tile_Rail16.TileBottom = 0
        Me.Tile_Rail16.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'Tile_Rail8
        '
        Me.Tile_Rail8.ACADColor = "999"
        Me.Tile_Rail8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_Rail8.BackgroundImage = CType(resources.GetObject("Tile_Rail8.BackgroundImage"), System.Drawing.Image)
        Me.Tile_Rail8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Tile_Rail8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Tile_Rail8.Caption = "08'' H"
        Me.Tile_Rail8.Complete = False
        Me.Tile_Rail8.Index = CType(0, Short)
        Me.Tile_Rail8.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.Tile_Rail8.Level = CType(0, Short)
        Me.Tile_Rail8.Location = New System.Drawing.Point(10, 32)
        Me.Tile_Rail8.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.Tile_Rail8.Name = "Tile_Rail8"
        Me.Tile_Rail8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Rail8.PartNumber = Nothing
        Me.Tile_Rail8.Picture = CType(resources.GetObject("Tile_Rail8.Picture"), System.Drawing.Image)
        Me.Tile_Rail8.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.Tile_Rail8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_Rail8.Placed = False
        Me.Tile_Rail8.PlacedLeft = 0
        Me.Tile_Rail8.PlacedLevel = CType(0, Short)
        Me.Tile_Rail8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Rail8.PlacedTop = 0
        Me.Tile_Rail8.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.Tile_Rail8.Size = New System.Drawing.Size(105, 16)
        Me.Tile_Rail8.StackOnLevel = CType(0, Short)
        Me.Tile_Rail8.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.Tile_Rail8.TabIndex = 26
        Me.Tile_Rail8.Tag = "8"
        Me.Tile_Rail8.tHeight = CYDEVEL.TelleRio.TileHeights.TH_8
        Me.Tile_Rail8.TileBottom = 0
        Me.Tile_Rail8.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'Tile_Rail_ArmKit16
        '
        Me.Tile_Rail_ArmKit16.ACADColor = "999"
        Me.Tile_Rail_ArmKit16.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Tile_Rail_ArmKit16.BackgroundImage = CType(resources.GetObject("Tile_Rail_ArmKit16.BackgroundImage"), System.Drawing.Image)
        Me.Tile_Rail_ArmKit16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Tile_Rail_ArmKit16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Tile_Rail_ArmKit16.Caption = "16'' H"
        Me.Tile_Rail_ArmKit16.Complete = False
        Me.Tile_Rail_ArmKit16.Index = CType(0, Short)
        Me.Tile_Rail_ArmKit16.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.Tile_Rail_ArmKit16.Level = CType(0, Short)
        Me.Tile_Rail_ArmKit16.Location = New System.Drawing.Point(10, 32)
        Me.Tile_Rail_ArmKit16.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.Tile_Rail_ArmKit16.Name = "Tile_Rail_ArmKit16"
        Me.Tile_Rail_ArmKit16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Rail_ArmKit16.PartNumber = Nothing
        Me.Tile_Rail_ArmKit16.Picture = CType(resources.GetObject("Tile_Rail_ArmKit16.Picture"), System.Drawing.Image)
        Me.Tile_Rail_ArmKit16.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.Tile_Rail_ArmKit16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_Rail_ArmKit16.Placed = False
        Me.Tile_Rail_ArmKit16.PlacedLeft = 0
        Me.Tile_Rail_ArmKit16.PlacedLevel = CType(0, Short)
        Me.Tile_Rail_ArmKit16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Rail_ArmKit16.PlacedTop = 0
        Me.Tile_Rail_ArmKit16.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.Tile_Rail_ArmKit16.Size = New System.Drawing.Size(105, 32)
        Me.Tile_Rail_ArmKit16.StackOnLevel = CType(0, Short)
        Me.Tile_Rail_ArmKit16.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.Tile_Rail_ArmKit16.TabIndex = 51
        Me.Tile_Rail_ArmKit16.Tag = "16"
        Me.Tile_Rail_ArmKit16.tHeight = CYDEVEL.TelleRio.TileHeights.TH_16
        Me.Tile_Rail_ArmKit16.TileBottom = 0
        Me.Tile_Rail_ArmKit16.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'Tile_Rail_Arm16
        '
        Me.Tile_Rail_Arm16.ACADColor = "999"
        Me.Tile_Rail_Arm16.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Tile_Rail_Arm16.BackgroundImage = CType(resources.GetObject("Tile_Rail_Arm16.BackgroundImage"), System.Drawing.Image)
        Me.Tile_Rail_Arm16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Tile_Rail_Arm16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Tile_Rail_Arm16.Caption = "16'' H"
        Me.Tile_Rail_Arm16.Complete = False
        Me.Tile_Rail_Arm16.Index = CType(0, Short)
        Me.Tile_Rail_Arm16.Insert = CYDEVEL.TelleRio.PerforInsert.None2
        Me.Tile_Rail_Arm16.Level = CType(0, Short)
        Me.Tile_Rail_Arm16.Location = New System.Drawing.Point(10, 32)
        Me.Tile_Rail_Arm16.Marktray = CYDEVEL.TelleRio.TileMarkerTray.None3
        Me.Tile_Rail_Arm16.Name = "Tile_Rail_Arm16"
        Me.Tile_Rail_Arm16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Rail_Arm16.PartNumber = Nothing
        Me.Tile_Rail_Arm16.Picture = CType(resources.GetObject("Tile_Rail_Arm16.Picture"), System.Drawing.Image)
        Me.Tile_Rail_Arm16.Place_Type = CYDEVEL.TelleRio.TileTypes.None
        Me.Tile_Rail_Arm16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Tile_Rail_Arm16.Placed = False
        Me.Tile_Rail_Arm16.PlacedLeft = 0
        Me.Tile_Rail_Arm16.PlacedLevel = CType(0, Short)
        Me.Tile_Rail_Arm16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Tile_Rail_Arm16.PlacedTop = 0
        Me.Tile_Rail_Arm16.Position = CYDEVEL.TelleRio.TilePositions.NA
        Me.Tile_Rail_Arm16.Size = New System.Drawing.Size(105, 32)
        Me.Tile_Rail_Arm16.StackOnLevel = CType(0, Short)
        Me.Tile_Rail_Arm16.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.None4
        Me.Tile_Rail_Arm16.TabIndex = 51
        Me.Tile_Rail_Arm16.Tag = "16"
        Me.Tile_Rail_Arm16.tHeight = CYDEVEL.TelleRio.TileHeights.TH_16
        Me.Tile_Rail_Arm16.TileBottom = 0
        Me.Tile_Rail_Arm16.Type = CYDEVEL.TelleRio.TileTypes.None
        '
        'frmPanelBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(870, 461)
        Me.Controls.Add(Me.pnlGroup)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.MnuToolBar)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPanelBuilder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ProjectPanel for Ethospace"
        Me.TopMost = True
        Me.TabPage32.ResumeLayout(False)
        Me.TabPage32.PerformLayout()
        Me.TabPage43.ResumeLayout(False)
        Me.TabPage43.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage31.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabControl12.ResumeLayout(False)
        Me.TabPage56.ResumeLayout(False)
        Me.TabPage56.PerformLayout()
        Me.TabPage60.ResumeLayout(False)
        Me.TabPage60.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Tab_Page12.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.DoorFrame, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.tabFace.ResumeLayout(False)
        Me.TabPage53.ResumeLayout(False)
        Me.TabPage53.PerformLayout()
        Me.TabPage54.ResumeLayout(False)
        Me.TabPage54.PerformLayout()
        Me.TabPage57.ResumeLayout(False)
        Me.TabPage57.PerformLayout()
        Me.TabPage58.ResumeLayout(False)
        Me.TabPage58.PerformLayout()
        Me.TabPage59.ResumeLayout(False)
        Me.TabPage59.PerformLayout()
        Me.TabPage55.ResumeLayout(False)
        Me.TabPage55.PerformLayout()
        Me.TabPage_stackingWindow.ResumeLayout(False)
        Me.TabPage_stackingWindow.PerformLayout()
        Me.Tab_Page6.ResumeLayout(False)
        CType(Me.Sliding_Door70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sliding_Door62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbPrivacyDoorTrans.ResumeLayout(False)
        Me.tbPrivacyDoorTrans.PerformLayout()
        Me.tbPrivacyDoorFab.ResumeLayout(False)
        Me.tbPrivacyDoorFab.PerformLayout()
        CType(Me.Sliding_DoorF70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sliding_DoorF62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page15.ResumeLayout(False)
        Me.TabPage40.ResumeLayout(False)
        Me.TabPage40.PerformLayout()
        CType(Me.StackingFrame, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_Page16.ResumeLayout(False)
        Me.Tab_Page9.ResumeLayout(False)
        Me.TackableFab.ResumeLayout(False)
        Me.TackableFab.PerformLayout()
        Me.TabPage24.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        CType(Me.BareFrame86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BareFrame46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BareFrame54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BareFrame70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BareFrame30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BareFrame38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BareFrame62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page1.ResumeLayout(False)
        Me.tbFrame.ResumeLayout(False)
        Me.tbFrame.PerformLayout()
        CType(Me.Frame86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbGrooved.ResumeLayout(False)
        Me.tbGrooved.PerformLayout()
        CType(Me.frameGrooved86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frameGrooved46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frameGrooved54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frameGrooved70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frameGrooved30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frameGrooved38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frameGrooved62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page10.ResumeLayout(False)
        Me.TabPage35.ResumeLayout(False)
        Me.TabPage35.PerformLayout()
        Me.TabPage36.ResumeLayout(False)
        Me.TabControl7.ResumeLayout(False)
        Me.TabPage46.ResumeLayout(False)
        Me.TabPage46.PerformLayout()
        Me.TabPage47.ResumeLayout(False)
        Me.TabPage47.PerformLayout()
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        Me.Tab_Page4.ResumeLayout(False)
        Me.TabPage61.ResumeLayout(False)
        Me.TabPage61.PerformLayout()
        Me.TabPage62.ResumeLayout(False)
        Me.TabPage62.PerformLayout()
        Me.TabControl13.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.Tab_Page8.ResumeLayout(False)
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage26.PerformLayout()
        Me.Tab_Page11.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage27.PerformLayout()
        Me.Tab_Page13.ResumeLayout(False)
        Me.TabPage34.ResumeLayout(False)
        Me.TabControl10.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        Me.TabPage38.ResumeLayout(False)
        Me.TabPage38.PerformLayout()
        Me.TabPage64.ResumeLayout(False)
        Me.TabPage64.PerformLayout()
        Me.TabPage63.ResumeLayout(False)
        Me.TabPage63.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        Me.Tab_Page3.ResumeLayout(False)
        Me.TabPage29.ResumeLayout(False)
        Me.TabControl14.ResumeLayout(False)
        Me.TabPage37.ResumeLayout(False)
        Me.TabPage37.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.Tab_Page2.ResumeLayout(False)
        Me.Tab_Page7.ResumeLayout(False)
        Me.TabPage33.ResumeLayout(False)
        Me.TabPage33.PerformLayout()
        Me.TabPage52.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.Tab_Page14.ResumeLayout(False)
        Me.tbTrans.ResumeLayout(False)
        Me.tbTrans.PerformLayout()
        CType(Me.frameTrans38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuPopupTile.ResumeLayout(False)
        Me.pnlType.ResumeLayout(False)
        Me.pnlFrameOptions.ResumeLayout(False)
        Me.pnlFrameOptions.PerformLayout()
        Me.mnuPopupPanel.ResumeLayout(False)
        Me.OutsidePanel_raceway.ResumeLayout(False)
        Me.pnlPowerJG_out.ResumeLayout(False)
        Me.pnpPowerR_Out.ResumeLayout(False)
        Me.InsidePanel_raceway.ResumeLayout(False)
        Me.pnlPowerH_In.ResumeLayout(False)
        Me.pnlPowerR_in.ResumeLayout(False)
        Me.pnlPowerJG_in.ResumeLayout(False)
        Me.pnlTopCap.ResumeLayout(False)
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLabel0.ResumeLayout(False)
        Me.pnlLabel0.PerformLayout()
        CType(Me.OutsidePictureZero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLabel3.ResumeLayout(False)
        Me.pnlLabel3.PerformLayout()
        CType(Me.OutsidePictureThree, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLabel2.ResumeLayout(False)
        Me.pnlLabel2.PerformLayout()
        CType(Me.OutsidePictureTwo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLabel1.ResumeLayout(False)
        Me.pnlLabel1.PerformLayout()
        CType(Me.OutsidePictureOne, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InsidePanel0.ResumeLayout(False)
        Me.OutsidePanel0.ResumeLayout(False)
        Me.OutsidePanel3.ResumeLayout(False)
        Me.OutsidePanel2.ResumeLayout(False)
        Me.OutsidePanel1.ResumeLayout(False)
        Me.InsidePanel2.ResumeLayout(False)
        Me.InsidePanel1.ResumeLayout(False)
        Me.InsidePanel3.ResumeLayout(False)
        Me.pnlDesign.ResumeLayout(False)
        Me.picHeightBox.ResumeLayout(False)
        Me.picHeightBox.PerformLayout()
        Me.c1dtpProperties.ResumeLayout(False)
        Me.c1dtpPanelTypes.ResumeLayout(False)
        CType(Me.C1DockingTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab.ResumeLayout(False)
        Me.PanelTypeToolBar.ResumeLayout(False)
        Me.PanelTypeToolBar.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.pnlGroup.ResumeLayout(False)
        Me.Tab_Page5.ResumeLayout(False)
        Me.tbBareFrame.ResumeLayout(False)
        Me.tbBareFrame.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.MnuToolBar.ResumeLayout(False)
        Me.MnuToolBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
