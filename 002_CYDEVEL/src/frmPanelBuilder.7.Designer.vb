Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.tile_OpenMid32.Size = New System.Drawing.Size(105, 64)
        Me.tile_OpenMid32.StackOnLevel = CType(0, Short)
        Me.tile_OpenMid32.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_OpenMid32.TabIndex = 63
        Me.tile_OpenMid32.Tag = "32"
        Me.tile_OpenMid32.tHeight = TelleRio.TileHeights.TH_32
        Me.tile_OpenMid32.TileBottom = 0
        Me.tile_OpenMid32.Type = TelleRio.TileTypes.None
        '
        'tile_OpenMid48
        '
        Me.tile_OpenMid48.ACADColor = "999"
        Me.tile_OpenMid48.BackColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenMid48.BackgroundImage = CType(resources.GetObject("tile_OpenMid48.BackgroundImage"), System.Drawing.Image)
        Me.tile_OpenMid48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_OpenMid48.ButtonColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenMid48.Caption = "48'' H"
        Me.tile_OpenMid48.Complete = False
        Me.tile_OpenMid48.Index = CType(0, Short)
        Me.tile_OpenMid48.Insert = TelleRio.PerforInsert.None2
        Me.tile_OpenMid48.Level = CType(0, Short)
        Me.tile_OpenMid48.Location = New System.Drawing.Point(130, 160)
        Me.tile_OpenMid48.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_OpenMid48.Name = "tile_OpenMid48"
        Me.tile_OpenMid48.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenMid48.PartNumber = Nothing
        Me.tile_OpenMid48.Picture = CType(resources.GetObject("tile_OpenMid48.Picture"), System.Drawing.Image)
        Me.tile_OpenMid48.Place_Type = TelleRio.TileTypes.None
        Me.tile_OpenMid48.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_OpenMid48.Placed = False
        Me.tile_OpenMid48.PlacedLeft = 0
        Me.tile_OpenMid48.PlacedLevel = CType(0, Short)
        Me.tile_OpenMid48.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenMid48.PlacedTop = 0
        Me.tile_OpenMid48.Position = TelleRio.TilePositions.NA
        Me.tile_OpenMid48.Size = New System.Drawing.Size(105, 96)
        Me.tile_OpenMid48.StackOnLevel = CType(0, Short)
        Me.tile_OpenMid48.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_OpenMid48.TabIndex = 64
        Me.tile_OpenMid48.Tag = "48"
        Me.tile_OpenMid48.tHeight = TelleRio.TileHeights.TH_48
        Me.tile_OpenMid48.TileBottom = 0
        Me.tile_OpenMid48.Type = TelleRio.TileTypes.None
        '
        'tile_OpenMid16
        '
        Me.tile_OpenMid16.ACADColor = "999"
        Me.tile_OpenMid16.BackColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenMid16.BackgroundImage = CType(resources.GetObject("tile_OpenMid16.BackgroundImage"), System.Drawing.Image)
        Me.tile_OpenMid16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_OpenMid16.ButtonColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenMid16.Caption = "16'' H"
        Me.tile_OpenMid16.Complete = False
        Me.tile_OpenMid16.Index = CType(0, Short)
        Me.tile_OpenMid16.Insert = TelleRio.PerforInsert.None2
        Me.tile_OpenMid16.Level = CType(0, Short)
        Me.tile_OpenMid16.Location = New System.Drawing.Point(10, 32)
        Me.tile_OpenMid16.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_OpenMid16.Name = "tile_OpenMid16"
        Me.tile_OpenMid16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenMid16.PartNumber = Nothing
        Me.tile_OpenMid16.Picture = CType(resources.GetObject("tile_OpenMid16.Picture"), System.Drawing.Image)
        Me.tile_OpenMid16.Place_Type = TelleRio.TileTypes.None
        Me.tile_OpenMid16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_OpenMid16.Placed = False
        Me.tile_OpenMid16.PlacedLeft = 0
        Me.tile_OpenMid16.PlacedLevel = CType(0, Short)
        Me.tile_OpenMid16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenMid16.PlacedTop = 0
        Me.tile_OpenMid16.Position = TelleRio.TilePositions.NA
        Me.tile_OpenMid16.Size = New System.Drawing.Size(105, 32)
        Me.tile_OpenMid16.StackOnLevel = CType(0, Short)
        Me.tile_OpenMid16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_OpenMid16.TabIndex = 51
        Me.tile_OpenMid16.Tag = "16"
        Me.tile_OpenMid16.tHeight = TelleRio.TileHeights.TH_16
        Me.tile_OpenMid16.TileBottom = 0
        Me.tile_OpenMid16.Type = TelleRio.TileTypes.None
        '
        'tile_OpenSqrMid48
        '
        Me.tile_OpenSqrMid48.ACADColor = "999"
        Me.tile_OpenSqrMid48.BackColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenSqrMid48.BackgroundImage = CType(resources.GetObject("tile_OpenSqrMid48.BackgroundImage"), System.Drawing.Image)
        Me.tile_OpenSqrMid48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_OpenSqrMid48.ButtonColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenSqrMid48.Caption = "48'' H"
        Me.tile_OpenSqrMid48.Complete = False
        Me.tile_OpenSqrMid48.Index = CType(0, Short)
        Me.tile_OpenSqrMid48.Insert = TelleRio.PerforInsert.None2
        Me.tile_OpenSqrMid48.Level = CType(0, Short)
        Me.tile_OpenSqrMid48.Location = New System.Drawing.Point(10, 160)
        Me.tile_OpenSqrMid48.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_OpenSqrMid48.Name = "tile_OpenSqrMid48"
        Me.tile_OpenSqrMid48.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenSqrMid48.PartNumber = Nothing
        Me.tile_OpenSqrMid48.Picture = CType(resources.GetObject("tile_OpenSqrMid48.Picture"), System.Drawing.Image)
        Me.tile_OpenSqrMid48.Place_Type = TelleRio.TileTypes.None
        Me.tile_OpenSqrMid48.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_OpenSqrMid48.Placed = False
        Me.tile_OpenSqrMid48.PlacedLeft = 0
        Me.tile_OpenSqrMid48.PlacedLevel = CType(0, Short)
        Me.tile_OpenSqrMid48.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenSqrMid48.PlacedTop = 0
        Me.tile_OpenSqrMid48.Position = TelleRio.TilePositions.NA
        Me.tile_OpenSqrMid48.Size = New System.Drawing.Size(105, 96)
        Me.tile_OpenSqrMid48.StackOnLevel = CType(0, Short)
        Me.tile_OpenSqrMid48.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_OpenSqrMid48.TabIndex = 64
        Me.tile_OpenSqrMid48.Tag = "48"
        Me.tile_OpenSqrMid48.tHeight = TelleRio.TileHeights.TH_48
        Me.tile_OpenSqrMid48.TileBottom = 0
        Me.tile_OpenSqrMid48.Type = TelleRio.TileTypes.None
        '
        'tile_OpenSqrMid32
        '
        Me.tile_OpenSqrMid32.ACADColor = "999"
        Me.tile_OpenSqrMid32.BackColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenSqrMid32.BackgroundImage = CType(resources.GetObject("tile_OpenSqrMid32.BackgroundImage"), System.Drawing.Image)
        Me.tile_OpenSqrMid32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_OpenSqrMid32.ButtonColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenSqrMid32.Caption = "32'' H"
        Me.tile_OpenSqrMid32.Complete = False
        Me.tile_OpenSqrMid32.Index = CType(0, Short)
        Me.tile_OpenSqrMid32.Insert = TelleRio.PerforInsert.None2
        Me.tile_OpenSqrMid32.Level = CType(0, Short)
        Me.tile_OpenSqrMid32.Location = New System.Drawing.Point(10, 80)
        Me.tile_OpenSqrMid32.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_OpenSqrMid32.Name = "tile_OpenSqrMid32"
        Me.tile_OpenSqrMid32.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenSqrMid32.PartNumber = Nothing
        Me.tile_OpenSqrMid32.Picture = CType(resources.GetObject("tile_OpenSqrMid32.Picture"), System.Drawing.Image)
        Me.tile_OpenSqrMid32.Place_Type = TelleRio.TileTypes.None
        Me.tile_OpenSqrMid32.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_OpenSqrMid32.Placed = False
        Me.tile_OpenSqrMid32.PlacedLeft = 0
        Me.tile_OpenSqrMid32.PlacedLevel = CType(0, Short)
        Me.tile_OpenSqrMid32.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenSqrMid32.PlacedTop = 0
        Me.tile_OpenSqrMid32.Position = TelleRio.TilePositions.NA
        Me.tile_OpenSqrMid32.Size = New System.Drawing.Size(105, 64)
        Me.tile_OpenSqrMid32.StackOnLevel = CType(0, Short)
        Me.tile_OpenSqrMid32.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_OpenSqrMid32.TabIndex = 63
        Me.tile_OpenSqrMid32.Tag = "32"
        Me.tile_OpenSqrMid32.tHeight = TelleRio.TileHeights.TH_32
        Me.tile_OpenSqrMid32.TileBottom = 0
        Me.tile_OpenSqrMid32.Type = TelleRio.TileTypes.None
        '
        'tile_OpenSqrMid16
        '
        Me.tile_OpenSqrMid16.ACADColor = "999"
        Me.tile_OpenSqrMid16.BackColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenSqrMid16.BackgroundImage = CType(resources.GetObject("tile_OpenSqrMid16.BackgroundImage"), System.Drawing.Image)
        Me.tile_OpenSqrMid16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_OpenSqrMid16.ButtonColor = System.Drawing.Color.GhostWhite
        Me.tile_OpenSqrMid16.Caption = "16'' H"
        Me.tile_OpenSqrMid16.Complete = False
        Me.tile_OpenSqrMid16.Index = CType(0, Short)
        Me.tile_OpenSqrMid16.Insert = TelleRio.PerforInsert.None2
        Me.tile_OpenSqrMid16.Level = CType(0, Short)
        Me.tile_OpenSqrMid16.Location = New System.Drawing.Point(10, 32)
        Me.tile_OpenSqrMid16.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_OpenSqrMid16.Name = "tile_OpenSqrMid16"
        Me.tile_OpenSqrMid16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenSqrMid16.PartNumber = Nothing
        Me.tile_OpenSqrMid16.Picture = CType(resources.GetObject("tile_OpenSqrMid16.Picture"), System.Drawing.Image)
        Me.tile_OpenSqrMid16.Place_Type = TelleRio.TileTypes.None
        Me.tile_OpenSqrMid16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_OpenSqrMid16.Placed = False
        Me.tile_OpenSqrMid16.PlacedLeft = 0
        Me.tile_OpenSqrMid16.PlacedLevel = CType(0, Short)
        Me.tile_OpenSqrMid16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_OpenSqrMid16.PlacedTop = 0
        Me.tile_OpenSqrMid16.Position = TelleRio.TilePositions.NA
        Me.tile_OpenSqrMid16.Size = New System.Drawing.Size(105, 32)
        Me.tile_OpenSqrMid16.StackOnLevel = CType(0, Short)
        Me.tile_OpenSqrMid16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_OpenSqrMid16.TabIndex = 51
        Me.tile_OpenSqrMid16.Tag = "16"
        Me.tile_OpenSqrMid16.tHeight = TelleRio.TileHeights.TH_16
        Me.tile_OpenSqrMid16.TileBottom = 0
        Me.tile_OpenSqrMid16.Type = TelleRio.TileTypes.None
        '
        'tile_FaceF64
        '
        Me.tile_FaceF64.ACADColor = "999"
        Me.tile_FaceF64.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF64.BackgroundImage = CType(resources.GetObject("tile_FaceF64.BackgroundImage"), System.Drawing.Image)
        Me.tile_FaceF64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_FaceF64.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF64.Caption = "64'' H"
        Me.tile_FaceF64.Complete = False
        Me.tile_FaceF64.Index = CType(0, Short)
        Me.tile_FaceF64.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceF64.Level = CType(0, Short)
        Me.tile_FaceF64.Location = New System.Drawing.Point(370, 32)
        Me.tile_FaceF64.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceF64.Name = "tile_FaceF64"
        Me.tile_FaceF64.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF64.PartNumber = Nothing
        Me.tile_FaceF64.Picture = CType(resources.GetObject("tile_FaceF64.Picture"), System.Drawing.Image)
        Me.tile_FaceF64.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceF64.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceF64.Placed = False
        Me.tile_FaceF64.PlacedLeft = 0
        Me.tile_FaceF64.PlacedLevel = CType(0, Short)
        Me.tile_FaceF64.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF64.PlacedTop = 0
        Me.tile_FaceF64.Position = TelleRio.TilePositions.NA
        Me.tile_FaceF64.Size = New System.Drawing.Size(105, 128)
        Me.tile_FaceF64.StackOnLevel = CType(0, Short)
        Me.tile_FaceF64.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceF64.TabIndex = 63
        Me.tile_FaceF64.Tag = "64"
        Me.tile_FaceF64.tHeight = TelleRio.TileHeights.TH_64
        Me.tile_FaceF64.TileBottom = 0
        Me.tile_FaceF64.Type = TelleRio.TileTypes.None
        '
        'tile_FaceF56
        '
        Me.tile_FaceF56.ACADColor = "999"
        Me.tile_FaceF56.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF56.BackgroundImage = CType(resources.GetObject("tile_FaceF56.BackgroundImage"), System.Drawing.Image)
        Me.tile_FaceF56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_FaceF56.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF56.Caption = "56'' H"
        Me.tile_FaceF56.Complete = False
        Me.tile_FaceF56.Index = CType(0, Short)
        Me.tile_FaceF56.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceF56.Level = CType(0, Short)
        Me.tile_FaceF56.Location = New System.Drawing.Point(250, 32)
        Me.tile_FaceF56.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceF56.Name = "tile_FaceF56"
        Me.tile_FaceF56.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF56.PartNumber = Nothing
        Me.tile_FaceF56.Picture = CType(resources.GetObject("tile_FaceF56.Picture"), System.Drawing.Image)
        Me.tile_FaceF56.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceF56.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceF56.Placed = False
        Me.tile_FaceF56.PlacedLeft = 0
        Me.tile_FaceF56.PlacedLevel = CType(0, Short)
        Me.tile_FaceF56.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF56.PlacedTop = 0
        Me.tile_FaceF56.Position = TelleRio.TilePositions.NA
        Me.tile_FaceF56.Size = New System.Drawing.Size(105, 112)
        Me.tile_FaceF56.StackOnLevel = CType(0, Short)
        Me.tile_FaceF56.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceF56.TabIndex = 62
        Me.tile_FaceF56.Tag = "56"
        Me.tile_FaceF56.tHeight = TelleRio.TileHeights.TH_56
        Me.tile_FaceF56.TileBottom = 0
        Me.tile_FaceF56.Type = TelleRio.TileTypes.None
        '
        'tile_FaceF40
        '
        Me.tile_FaceF40.ACADColor = "999"
        Me.tile_FaceF40.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF40.BackgroundImage = CType(resources.GetObject("tile_FaceF40.BackgroundImage"), System.Drawing.Image)
        Me.tile_FaceF40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_FaceF40.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF40.Caption = "40'' H"
        Me.tile_FaceF40.Complete = False
        Me.tile_FaceF40.Index = CType(0, Short)
        Me.tile_FaceF40.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceF40.Level = CType(0, Short)
        Me.tile_FaceF40.Location = New System.Drawing.Point(130, 32)
        Me.tile_FaceF40.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceF40.Name = "tile_FaceF40"
        Me.tile_FaceF40.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF40.PartNumber = Nothing
        Me.tile_FaceF40.Picture = CType(resources.GetObject("tile_FaceF40.Picture"), System.Drawing.Image)
        Me.tile_FaceF40.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceF40.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceF40.Placed = False
        Me.tile_FaceF40.PlacedLeft = 0
        Me.tile_FaceF40.PlacedLevel = CType(0, Short)
        Me.tile_FaceF40.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF40.PlacedTop = 0
        Me.tile_FaceF40.Position = TelleRio.TilePositions.NA
        Me.tile_FaceF40.Size = New System.Drawing.Size(105, 80)
        Me.tile_FaceF40.StackOnLevel = CType(0, Short)
        Me.tile_FaceF40.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceF40.TabIndex = 61
        Me.tile_FaceF40.Tag = "40"
        Me.tile_FaceF40.tHeight = TelleRio.TileHeights.TH_40
        Me.tile_FaceF40.TileBottom = 0
        Me.tile_FaceF40.Type = TelleRio.TileTypes.None
        '
        'tile_FaceF32
        '
        Me.tile_FaceF32.ACADColor = "999"
        Me.tile_FaceF32.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF32.BackgroundImage = CType(resources.GetObject("tile_FaceF32.BackgroundImage"), System.Drawing.Image)
        Me.tile_FaceF32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_FaceF32.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF32.Caption = "32'' H"
        Me.tile_FaceF32.Complete = False
        Me.tile_FaceF32.Index = CType(0, Short)
        Me.tile_FaceF32.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceF32.Level = CType(0, Short)
        Me.tile_FaceF32.Location = New System.Drawing.Point(10, 185)
        Me.tile_FaceF32.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceF32.Name = "tile_FaceF32"
        Me.tile_FaceF32.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF32.PartNumber = Nothing
        Me.tile_FaceF32.Picture = CType(resources.GetObject("tile_FaceF32.Picture"), System.Drawing.Image)
        Me.tile_FaceF32.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceF32.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceF32.Placed = False
        Me.tile_FaceF32.PlacedLeft = 0
        Me.tile_FaceF32.PlacedLevel = CType(0, Short)
        Me.tile_FaceF32.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF32.PlacedTop = 0
        Me.tile_FaceF32.Position = TelleRio.TilePositions.NA
        Me.tile_FaceF32.Size = New System.Drawing.Size(105, 64)
        Me.tile_FaceF32.StackOnLevel = CType(0, Short)
        Me.tile_FaceF32.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceF32.TabIndex = 60
        Me.tile_FaceF32.Tag = "32"
        Me.tile_FaceF32.tHeight = TelleRio.TileHeights.TH_32
        Me.tile_FaceF32.TileBottom = 0
        Me.tile_FaceF32.Type = TelleRio.TileTypes.None
        '
        'tile_FaceF48
        '
        Me.tile_FaceF48.ACADColor = "999"
        Me.tile_FaceF48.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF48.BackgroundImage = CType(resources.GetObject("tile_FaceF48.BackgroundImage"), System.Drawing.Image)
        Me.tile_FaceF48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_FaceF48.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF48.Caption = "48'' H"
        Me.tile_FaceF48.Complete = False
        Me.tile_FaceF48.Index = CType(0, Short)
        Me.tile_FaceF48.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceF48.Level = CType(0, Short)
        Me.tile_FaceF48.Location = New System.Drawing.Point(130, 153)
        Me.tile_FaceF48.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceF48.Name = "tile_FaceF48"
        Me.tile_FaceF48.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF48.PartNumber = Nothing
        Me.tile_FaceF48.Picture = CType(resources.GetObject("tile_FaceF48.Picture"), System.Drawing.Image)
        Me.tile_FaceF48.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceF48.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceF48.Placed = False
        Me.tile_FaceF48.PlacedLeft = 0
        Me.tile_FaceF48.PlacedLevel = CType(0, Short)
        Me.tile_FaceF48.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF48.PlacedTop = 0
        Me.tile_FaceF48.Position = TelleRio.TilePositions.NA
        Me.tile_FaceF48.Size = New System.Drawing.Size(105, 96)
        Me.tile_FaceF48.StackOnLevel = CType(0, Short)
        Me.tile_FaceF48.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceF48.TabIndex = 60
        Me.tile_FaceF48.Tag = "48"
        Me.tile_FaceF48.tHeight = TelleRio.TileHeights.TH_48
        Me.tile_FaceF48.TileBottom = 0
        Me.tile_FaceF48.Type = TelleRio.TileTypes.None
        '
        'tile_FaceF24
        '
        Me.tile_FaceF24.ACADColor = "999"
        Me.tile_FaceF24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF24.BackgroundImage = CType(resources.GetObject("tile_FaceF24.BackgroundImage"), System.Drawing.Image)
        Me.tile_FaceF24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_FaceF24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF24.Caption = "24'' H"
        Me.tile_FaceF24.Complete = False
        Me.tile_FaceF24.Index = CType(0, Short)
        Me.tile_FaceF24.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceF24.Level = CType(0, Short)
        Me.tile_FaceF24.Location = New System.Drawing.Point(10, 118)
        Me.tile_FaceF24.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceF24.Name = "tile_FaceF24"
        Me.tile_FaceF24.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF24.PartNumber = Nothing
        Me.tile_FaceF24.Picture = CType(resources.GetObject("tile_FaceF24.Picture"), System.Drawing.Image)
        Me.tile_FaceF24.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceF24.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceF24.Placed = False
        Me.tile_FaceF24.PlacedLeft = 0
        Me.tile_FaceF24.PlacedLevel = CType(0, Short)
        Me.tile_FaceF24.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF24.PlacedTop = 0
        Me.tile_FaceF24.Position = TelleRio.TilePositions.NA
        Me.tile_FaceF24.Size = New System.Drawing.Size(105, 48)
        Me.tile_FaceF24.StackOnLevel = CType(0, Short)
        Me.tile_FaceF24.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceF24.TabIndex = 29
        Me.tile_FaceF24.Tag = "24"
        Me.tile_FaceF24.tHeight = TelleRio.TileHeights.TH_24
        Me.tile_FaceF24.TileBottom = 0
        Me.tile_FaceF24.Type = TelleRio.TileTypes.None
        '
        'tile_FaceF8
        '
        Me.tile_FaceF8.ACADColor = "999"
        Me.tile_FaceF8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF8.BackgroundImage = CType(resources.GetObject("tile_FaceF8.BackgroundImage"), System.Drawing.Image)
        Me.tile_FaceF8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_FaceF8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF8.Caption = "08'' H"
        Me.tile_FaceF8.Complete = False
        Me.tile_FaceF8.Index = CType(0, Short)
        Me.tile_FaceF8.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceF8.Level = CType(0, Short)
        Me.tile_FaceF8.Location = New System.Drawing.Point(10, 32)
        Me.tile_FaceF8.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceF8.Name = "tile_FaceF8"
        Me.tile_FaceF8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF8.PartNumber = Nothing
        Me.tile_FaceF8.Picture = CType(resources.GetObject("tile_FaceF8.Picture"), System.Drawing.Image)
        Me.tile_FaceF8.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceF8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceF8.Placed = False
        Me.tile_FaceF8.PlacedLeft = 0
        Me.tile_FaceF8.PlacedLevel = CType(0, Short)
        Me.tile_FaceF8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF8.PlacedTop = 0
        Me.tile_FaceF8.Position = TelleRio.TilePositions.NA
        Me.tile_FaceF8.Size = New System.Drawing.Size(105, 16)
        Me.tile_FaceF8.StackOnLevel = CType(0, Short)
        Me.tile_FaceF8.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceF8.TabIndex = 22
        Me.tile_FaceF8.Tag = "8"
        Me.tile_FaceF8.tHeight = TelleRio.TileHeights.TH_8
        Me.tile_FaceF8.TileBottom = 0
        Me.tile_FaceF8.Type = TelleRio.TileTypes.None
        '
        'tile_FaceF16
        '
        Me.tile_FaceF16.ACADColor = "999"
        Me.tile_FaceF16.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF16.BackgroundImage = CType(resources.GetObject("tile_FaceF16.BackgroundImage"), System.Drawing.Image)
        Me.tile_FaceF16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tile_FaceF16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tile_FaceF16.Caption = "16'' H"
        Me.tile_FaceF16.Complete = False
        Me.tile_FaceF16.Index = CType(0, Short)
        Me.tile_FaceF16.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceF16.Level = CType(0, Short)
        Me.tile_FaceF16.Location = New System.Drawing.Point(10, 67)
        Me.tile_FaceF16.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceF16.Name = "tile_FaceF16"
        Me.tile_FaceF16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF16.PartNumber = Nothing
        Me.tile_FaceF16.Picture = CType(resources.GetObject("tile_FaceF16.Picture"), System.Drawing.Image)
        Me.tile_FaceF16.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceF16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceF16.Placed = False
        Me.tile_FaceF16.PlacedLeft = 0
        Me.tile_FaceF16.PlacedLevel = CType(0, Short)
        Me.tile_FaceF16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceF16.PlacedTop = 0
        Me.tile_FaceF16.Position = TelleRio.TilePositions.NA
        Me.tile_FaceF16.Size = New System.Drawing.Size(105, 32)
        Me.tile_FaceF16.StackOnLevel = CType(0, Short)
        Me.tile_FaceF16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceF16.TabIndex = 24
        Me.tile_FaceF16.Tag = "16"
        Me.tile_FaceF16.tHeight = TelleRio.TileHeights.TH_16
        Me.tile_FaceF16.TileBottom = 0
        Me.tile_FaceF16.Type = TelleRio.TileTypes.None
        '
        'tile_FaceP64
        '
        Me.tile_FaceP64.ACADColor = "999"
        Me.tile_FaceP64.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceP64.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP64.Caption = "64'' H"
        Me.tile_FaceP64.Complete = False
        Me.tile_FaceP64.Index = CType(0, Short)
        Me.tile_FaceP64.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceP64.Level = CType(0, Short)
        Me.tile_FaceP64.Location = New System.Drawing.Point(370, 32)
        Me.tile_FaceP64.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceP64.Name = "tile_FaceP64"
        Me.tile_FaceP64.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP64.PartNumber = Nothing
        Me.tile_FaceP64.Picture = Nothing
        Me.tile_FaceP64.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceP64.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceP64.Placed = False
        Me.tile_FaceP64.PlacedLeft = 0
        Me.tile_FaceP64.PlacedLevel = CType(0, Short)
        Me.tile_FaceP64.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP64.PlacedTop = 0
        Me.tile_FaceP64.Position = TelleRio.TilePositions.NA
        Me.tile_FaceP64.Size = New System.Drawing.Size(105, 128)
        Me.tile_FaceP64.StackOnLevel = CType(0, Short)
        Me.tile_FaceP64.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceP64.TabIndex = 62
        Me.tile_FaceP64.Tag = "64"
        Me.tile_FaceP64.tHeight = TelleRio.TileHeights.TH_64
        Me.tile_FaceP64.TileBottom = 0
        Me.tile_FaceP64.Type = TelleRio.TileTypes.None
        '
        'tile_FaceP48
        '
        Me.tile_FaceP48.ACADColor = "999"
        Me.tile_FaceP48.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceP48.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP48.Caption = "48'' H"
        Me.tile_FaceP48.Complete = False
        Me.tile_FaceP48.Index = CType(0, Short)
        Me.tile_FaceP48.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceP48.Level = CType(0, Short)
        Me.tile_FaceP48.Location = New System.Drawing.Point(250, 32)
        Me.tile_FaceP48.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceP48.Name = "tile_FaceP48"
        Me.tile_FaceP48.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP48.PartNumber = Nothing
        Me.tile_FaceP48.Picture = Nothing
        Me.tile_FaceP48.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceP48.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceP48.Placed = False
        Me.tile_FaceP48.PlacedLeft = 0
        Me.tile_FaceP48.PlacedLevel = CType(0, Short)
        Me.tile_FaceP48.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP48.PlacedTop = 0
        Me.tile_FaceP48.Position = TelleRio.TilePositions.NA
        Me.tile_FaceP48.Size = New System.Drawing.Size(105, 96)
        Me.tile_FaceP48.StackOnLevel = CType(0, Short)
        Me.tile_FaceP48.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceP48.TabIndex = 61
        Me.tile_FaceP48.Tag = "48"
        Me.tile_FaceP48.tHeight = TelleRio.TileHeights.TH_48
        Me.tile_FaceP48.TileBottom = 0
        Me.tile_FaceP48.Type = TelleRio.TileTypes.None
        '
        'tile_FaceP56
        '
        Me.tile_FaceP56.ACADColor = "999"
        Me.tile_FaceP56.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceP56.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP56.Caption = "56'' H"
        Me.tile_FaceP56.Complete = False
        Me.tile_FaceP56.Index = CType(0, Short)
        Me.tile_FaceP56.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceP56.Level = CType(0, Short)
        Me.tile_FaceP56.Location = New System.Drawing.Point(250, 137)
        Me.tile_FaceP56.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceP56.Name = "tile_FaceP56"
        Me.tile_FaceP56.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP56.PartNumber = Nothing
        Me.tile_FaceP56.Picture = Nothing
        Me.tile_FaceP56.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceP56.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceP56.Placed = False
        Me.tile_FaceP56.PlacedLeft = 0
        Me.tile_FaceP56.PlacedLevel = CType(0, Short)
        Me.tile_FaceP56.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP56.PlacedTop = 0
        Me.tile_FaceP56.Position = TelleRio.TilePositions.NA
        Me.tile_FaceP56.Size = New System.Drawing.Size(105, 112)
        Me.tile_FaceP56.StackOnLevel = CType(0, Short)
        Me.tile_FaceP56.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceP56.TabIndex = 61
        Me.tile_FaceP56.Tag = "56"
        Me.tile_FaceP56.tHeight = TelleRio.TileHeights.TH_56
        Me.tile_FaceP56.TileBottom = 0
        Me.tile_FaceP56.Type = TelleRio.TileTypes.None
        '
        'tile_FaceP32
        '
        Me.tile_FaceP32.ACADColor = "999"
        Me.tile_FaceP32.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceP32.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP32.Caption = "32'' H"
        Me.tile_FaceP32.Complete = False
        Me.tile_FaceP32.Index = CType(0, Short)
        Me.tile_FaceP32.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceP32.Level = CType(0, Short)
        Me.tile_FaceP32.Location = New System.Drawing.Point(130, 32)
        Me.tile_FaceP32.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceP32.Name = "tile_FaceP32"
        Me.tile_FaceP32.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP32.PartNumber = Nothing
        Me.tile_FaceP32.Picture = Nothing
        Me.tile_FaceP32.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceP32.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceP32.Placed = False
        Me.tile_FaceP32.PlacedLeft = 0
        Me.tile_FaceP32.PlacedLevel = CType(0, Short)
        Me.tile_FaceP32.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP32.PlacedTop = 0
        Me.tile_FaceP32.Position = TelleRio.TilePositions.NA
        Me.tile_FaceP32.Size = New System.Drawing.Size(105, 64)
        Me.tile_FaceP32.StackOnLevel = CType(0, Short)
        Me.tile_FaceP32.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceP32.TabIndex = 60
        Me.tile_FaceP32.Tag = "32"
        Me.tile_FaceP32.tHeight = TelleRio.TileHeights.TH_32
        Me.tile_FaceP32.TileBottom = 0
        Me.tile_FaceP32.Type = TelleRio.TileTypes.None
        '
        'tile_FaceP16
        '
        Me.tile_FaceP16.ACADColor = "999"
        Me.tile_FaceP16.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceP16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP16.Caption = "16'' H"
        Me.tile_FaceP16.Complete = False
        Me.tile_FaceP16.Index = CType(0, Short)
        Me.tile_FaceP16.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceP16.Level = CType(0, Short)
        Me.tile_FaceP16.Location = New System.Drawing.Point(10, 100)
        Me.tile_FaceP16.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceP16.Name = "tile_FaceP16"
        Me.tile_FaceP16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP16.PartNumber = Nothing
        Me.tile_FaceP16.Picture = Nothing
        Me.tile_FaceP16.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceP16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceP16.Placed = False
        Me.tile_FaceP16.PlacedLeft = 0
        Me.tile_FaceP16.PlacedLevel = CType(0, Short)
        Me.tile_FaceP16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP16.PlacedTop = 0
        Me.tile_FaceP16.Position = TelleRio.TilePositions.NA
        Me.tile_FaceP16.Size = New System.Drawing.Size(105, 32)
        Me.tile_FaceP16.StackOnLevel = CType(0, Short)
        Me.tile_FaceP16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceP16.TabIndex = 25
        Me.tile_FaceP16.Tag = "16"
        Me.tile_FaceP16.tHeight = TelleRio.TileHeights.TH_16
        Me.tile_FaceP16.TileBottom = 0
        Me.tile_FaceP16.Type = TelleRio.TileTypes.None
        '
        'tile_FaceP8
        '
        Me.tile_FaceP8.ACADColor = "999"
        Me.tile_FaceP8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceP8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP8.Caption = "08'' H"
        Me.tile_FaceP8.Complete = False
        Me.tile_FaceP8.Index = CType(0, Short)
        Me.tile_FaceP8.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceP8.Level = CType(0, Short)
        Me.tile_FaceP8.Location = New System.Drawing.Point(10, 32)
        Me.tile_FaceP8.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceP8.Name = "tile_FaceP8"
        Me.tile_FaceP8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP8.PartNumber = Nothing
        Me.tile_FaceP8.Picture = Nothing
        Me.tile_FaceP8.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceP8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceP8.Placed = False
        Me.tile_FaceP8.PlacedLeft = 0
        Me.tile_FaceP8.PlacedLevel = CType(0, Short)
        Me.tile_FaceP8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP8.PlacedTop = 0
        Me.tile_FaceP8.Position = TelleRio.TilePositions.NA
        Me.tile_FaceP8.Size = New System.Drawing.Size(105, 16)
        Me.tile_FaceP8.StackOnLevel = CType(0, Short)
        Me.tile_FaceP8.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceP8.TabIndex = 23
        Me.tile_FaceP8.Tag = "8"
        Me.tile_FaceP8.tHeight = TelleRio.TileHeights.TH_8
        Me.tile_FaceP8.TileBottom = 0
        Me.tile_FaceP8.Type = TelleRio.TileTypes.None
        '
        'tile_FaceP40
        '
        Me.tile_FaceP40.ACADColor = "999"
        Me.tile_FaceP40.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceP40.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP40.Caption = "40'' H"
        Me.tile_FaceP40.Complete = False
        Me.tile_FaceP40.Index = CType(0, Short)
        Me.tile_FaceP40.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceP40.Level = CType(0, Short)
        Me.tile_FaceP40.Location = New System.Drawing.Point(130, 169)
        Me.tile_FaceP40.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceP40.Name = "tile_FaceP40"
        Me.tile_FaceP40.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP40.PartNumber = Nothing
        Me.tile_FaceP40.Picture = Nothing
        Me.tile_FaceP40.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceP40.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceP40.Placed = False
        Me.tile_FaceP40.PlacedLeft = 0
        Me.tile_FaceP40.PlacedLevel = CType(0, Short)
        Me.tile_FaceP40.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP40.PlacedTop = 0
        Me.tile_FaceP40.Position = TelleRio.TilePositions.NA
        Me.tile_FaceP40.Size = New System.Drawing.Size(105, 80)
        Me.tile_FaceP40.StackOnLevel = CType(0, Short)
        Me.tile_FaceP40.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceP40.TabIndex = 58
        Me.tile_FaceP40.Tag = "40"
        Me.tile_FaceP40.tHeight = TelleRio.TileHeights.TH_40
        Me.tile_FaceP40.TileBottom = 0
        Me.tile_FaceP40.Type = TelleRio.TileTypes.None
        '
        'tile_FaceP12
        '
        Me.tile_FaceP12.ACADColor = "999"
        Me.tile_FaceP12.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceP12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP12.Caption = "12'' H"
        Me.tile_FaceP12.Complete = False
        Me.tile_FaceP12.Index = CType(0, Short)
        Me.tile_FaceP12.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceP12.Level = CType(0, Short)
        Me.tile_FaceP12.Location = New System.Drawing.Point(10, 62)
        Me.tile_FaceP12.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceP12.Name = "tile_FaceP12"
        Me.tile_FaceP12.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP12.PartNumber = Nothing
        Me.tile_FaceP12.Picture = Nothing
        Me.tile_FaceP12.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceP12.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceP12.Placed = False
        Me.tile_FaceP12.PlacedLeft = 0
        Me.tile_FaceP12.PlacedLevel = CType(0, Short)
        Me.tile_FaceP12.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP12.PlacedTop = 0
        Me.tile_FaceP12.Position = TelleRio.TilePositions.NA
        Me.tile_FaceP12.Size = New System.Drawing.Size(105, 24)
        Me.tile_FaceP12.StackOnLevel = CType(0, Short)
        Me.tile_FaceP12.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceP12.TabIndex = 23
        Me.tile_FaceP12.Tag = "12"
        Me.tile_FaceP12.tHeight = TelleRio.TileHeights.TH_12
        Me.tile_FaceP12.TileBottom = 0
        Me.tile_FaceP12.Type = TelleRio.TileTypes.None
        '
        'tile_FaceP20
        '
        Me.tile_FaceP20.ACADColor = "999"
        Me.tile_FaceP20.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceP20.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP20.Caption = "20'' H"
        Me.tile_FaceP20.Complete = False
        Me.tile_FaceP20.Index = CType(0, Short)
        Me.tile_FaceP20.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceP20.Level = CType(0, Short)
        Me.tile_FaceP20.Location = New System.Drawing.Point(10, 146)
        Me.tile_FaceP20.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceP20.Name = "tile_FaceP20"
        Me.tile_FaceP20.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP20.PartNumber = Nothing
        Me.tile_FaceP20.Picture = Nothing
        Me.tile_FaceP20.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceP20.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceP20.Placed = False
        Me.tile_FaceP20.PlacedLeft = 0
        Me.tile_FaceP20.PlacedLevel = CType(0, Short)
        Me.tile_FaceP20.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP20.PlacedTop = 0
        Me.tile_FaceP20.Position = TelleRio.TilePositions.NA
        Me.tile_FaceP20.Size = New System.Drawing.Size(105, 40)
        Me.tile_FaceP20.StackOnLevel = CType(0, Short)
        Me.tile_FaceP20.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceP20.TabIndex = 25
        Me.tile_FaceP20.Tag = "20"
        Me.tile_FaceP20.tHeight = TelleRio.TileHeights.TH_20
        Me.tile_FaceP20.TileBottom = 0
        Me.tile_FaceP20.Type = TelleRio.TileTypes.None
        '
        'tile_FaceP24
        '
        Me.tile_FaceP24.ACADColor = "999"
        Me.tile_FaceP24.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceP24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.tile_FaceP24.Caption = "24'' H"
        Me.tile_FaceP24.Complete = False
        Me.tile_FaceP24.Index = CType(0, Short)
        Me.tile_FaceP24.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceP24.Level = CType(0, Short)
        Me.tile_FaceP24.Location = New System.Drawing.Point(10, 201)
        Me.tile_FaceP24.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceP24.Name = "tile_FaceP24"
        Me.tile_FaceP24.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP24.PartNumber = Nothing
        Me.tile_FaceP24.Picture = Nothing
        Me.tile_FaceP24.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceP24.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceP24.Placed = False
        Me.tile_FaceP24.PlacedLeft = 0
        Me.tile_FaceP24.PlacedLevel = CType(0, Short)
        Me.tile_FaceP24.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceP24.PlacedTop = 0
        Me.tile_FaceP24.Position = TelleRio.TilePositions.NA
        Me.tile_FaceP24.Size = New System.Drawing.Size(105, 48)
        Me.tile_FaceP24.StackOnLevel = CType(0, Short)
        Me.tile_FaceP24.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceP24.TabIndex = 26
        Me.tile_FaceP24.Tag = "24"
        Me.tile_FaceP24.tHeight = TelleRio.TileHeights.TH_24
        Me.tile_FaceP24.TileBottom = 0
        Me.tile_FaceP24.Type = TelleRio.TileTypes.None
        '
        'tile_FaceG8
        '
        Me.tile_FaceG8.ACADColor = "999"
        Me.tile_FaceG8.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_FaceG8.BackgroundImage = CType(resources.GetObject("tile_FaceG8.BackgroundImage"), System.Drawing.Image)
        Me.tile_FaceG8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceG8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_FaceG8.Caption = "08'' H"
        Me.tile_FaceG8.Complete = False
        Me.tile_FaceG8.Index = CType(0, Short)
        Me.tile_FaceG8.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceG8.Level = CType(0, Short)
        Me.tile_FaceG8.Location = New System.Drawing.Point(10, 32)
        Me.tile_FaceG8.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceG8.Name = "tile_FaceG8"
        Me.tile_FaceG8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceG8.PartNumber = Nothing
        Me.tile_FaceG8.Picture = CType(resources.GetObject("tile_FaceG8.Picture"), System.Drawing.Image)
        Me.tile_FaceG8.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceG8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceG8.Placed = False
        Me.tile_FaceG8.PlacedLeft = 0
        Me.tile_FaceG8.PlacedLevel = CType(0, Short)
        Me.tile_FaceG8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceG8.PlacedTop = 0
        Me.tile_FaceG8.Position = TelleRio.TilePositions.NA
        Me.tile_FaceG8.Size = New System.Drawing.Size(105, 16)
        Me.tile_FaceG8.StackOnLevel = CType(0, Short)
        Me.tile_FaceG8.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceG8.TabIndex = 23
        Me.tile_FaceG8.Tag = "8"
        Me.tile_FaceG8.tHeight = TelleRio.TileHeights.TH_8
        Me.tile_FaceG8.TileBottom = 0
        Me.ToolTip.SetToolTip(Me.tile_FaceG8, "8'' H")
        Me.tile_FaceG8.Type = TelleRio.TileTypes.None
        '
        'tile_FaceD20
        '
        Me.tile_FaceD20.ACADColor = "999"
        Me.tile_FaceD20.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tile_FaceD20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceD20.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tile_FaceD20.Caption = "20'' H"
        Me.tile_FaceD20.Complete = False
        Me.tile_FaceD20.Index = CType(0, Short)
        Me.tile_FaceD20.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceD20.Level = CType(0, Short)
        Me.tile_FaceD20.Location = New System.Drawing.Point(10, 122)
        Me.tile_FaceD20.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceD20.Name = "tile_FaceD20"
        Me.tile_FaceD20.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceD20.PartNumber = Nothing
        Me.tile_FaceD20.Picture = Nothing
        Me.tile_FaceD20.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceD20.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceD20.Placed = False
        Me.tile_FaceD20.PlacedLeft = 0
        Me.tile_FaceD20.PlacedLevel = CType(0, Short)
        Me.tile_FaceD20.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceD20.PlacedTop = 0
        Me.tile_FaceD20.Position = TelleRio.TilePositions.NA
        Me.tile_FaceD20.Size = New System.Drawing.Size(105, 40)
        Me.tile_FaceD20.StackOnLevel = CType(0, Short)
        Me.tile_FaceD20.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceD20.TabIndex = 26
        Me.tile_FaceD20.Tag = "20"
        Me.tile_FaceD20.tHeight = TelleRio.TileHeights.TH_20
        Me.tile_FaceD20.TileBottom = 0
        Me.tile_FaceD20.Type = TelleRio.TileTypes.None
        '
        'tile_FaceD16
        '
        Me.tile_FaceD16.ACADColor = "999"
        Me.tile_FaceD16.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tile_FaceD16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceD16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tile_FaceD16.Caption = "16'' H"
        Me.tile_FaceD16.Complete = False
        Me.tile_FaceD16.Index = CType(0, Short)
        Me.tile_FaceD16.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceD16.Level = CType(0, Short)
        Me.tile_FaceD16.Location = New System.Drawing.Point(10, 69)
        Me.tile_FaceD16.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceD16.Name = "tile_FaceD16"
        Me.tile_FaceD16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceD16.PartNumber = Nothing
        Me.tile_FaceD16.Picture = Nothing
        Me.tile_FaceD16.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceD16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceD16.Placed = False
        Me.tile_FaceD16.PlacedLeft = 0
        Me.tile_FaceD16.PlacedLevel = CType(0, Short)
        Me.tile_FaceD16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceD16.PlacedTop = 0
        Me.tile_FaceD16.Position = TelleRio.TilePositions.NA
        Me.tile_FaceD16.Size = New System.Drawing.Size(105, 32)
        Me.tile_FaceD16.StackOnLevel = CType(0, Short)
        Me.tile_FaceD16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceD16.TabIndex = 25
        Me.tile_FaceD16.Tag = "16"
        Me.tile_FaceD16.tHeight = TelleRio.TileHeights.TH_16
        Me.tile_FaceD16.TileBottom = 0
        Me.tile_FaceD16.Type = TelleRio.TileTypes.None
        '
        'tile_faceD8
        '
        Me.tile_faceD8.ACADColor = "999"
        Me.tile_faceD8.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tile_faceD8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_faceD8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tile_faceD8.Caption = "08'' H"
        Me.tile_faceD8.Complete = False
        Me.tile_faceD8.Index = CType(0, Short)
        Me.tile_faceD8.Insert = TelleRio.PerforInsert.None2
        Me.tile_faceD8.Level = CType(0, Short)
        Me.tile_faceD8.Location = New System.Drawing.Point(10, 32)
        Me.tile_faceD8.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_faceD8.Name = "tile_faceD8"
        Me.tile_faceD8.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_faceD8.PartNumber = Nothing
        Me.tile_faceD8.Picture = Nothing
        Me.tile_faceD8.Place_Type = TelleRio.TileTypes.None
        Me.tile_faceD8.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_faceD8.Placed = False
        Me.tile_faceD8.PlacedLeft = 0
        Me.tile_faceD8.PlacedLevel = CType(0, Short)
        Me.tile_faceD8.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_faceD8.PlacedTop = 0
        Me.tile_faceD8.Position = TelleRio.TilePositions.NA
        Me.tile_faceD8.Size = New System.Drawing.Size(105, 16)
        Me.tile_faceD8.StackOnLevel = CType(0, Short)
        Me.tile_faceD8.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_faceD8.TabIndex = 23
        Me.tile_faceD8.Tag = "8"
        Me.tile_faceD8.tHeight = TelleRio.TileHeights.TH_8
        Me.tile_faceD8.TileBottom = 0
        Me.tile_faceD8.Type = TelleRio.TileTypes.None
        '
        'tile_FaceVH16
        '
        Me.tile_FaceVH16.ACADColor = "999"
        Me.tile_FaceVH16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_FaceVH16.BackgroundImage = CType(resources.GetObject("tile_FaceVH16.BackgroundImage"), System.Drawing.Image)
        Me.tile_FaceVH16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tile_FaceVH16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_FaceVH16.Caption = "16'' H"
        Me.tile_FaceVH16.Complete = False
        Me.tile_FaceVH16.Index = CType(0, Short)
        Me.tile_FaceVH16.Insert = TelleRio.PerforInsert.None2
        Me.tile_FaceVH16.Level = CType(0, Short)
        Me.tile_FaceVH16.Location = New System.Drawing.Point(10, 69)
        Me.tile_FaceVH16.Marktray = TelleRio.TileMarkerTray.None3
        Me.tile_FaceVH16.Name = "tile_FaceVH16"
        Me.tile_FaceVH16.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceVH16.PartNumber = Nothing
        Me.tile_FaceVH16.Picture = CType(resources.GetObject("tile_FaceVH16.Picture"), System.Drawing.Image)
        Me.tile_FaceVH16.Place_Type = TelleRio.TileTypes.None
        Me.tile_FaceVH16.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.tile_FaceVH16.Placed = False
        Me.tile_FaceVH16.PlacedLeft = 0
        Me.tile_FaceVH16.PlacedLevel = CType(0, Short)
        Me.tile_FaceVH16.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.tile_FaceVH16.PlacedTop = 0
        Me.tile_FaceVH16.Position = TelleRio.TilePositions.NA
        Me.tile_FaceVH16.Size = New System.Drawing.Size(105, 32)
        Me.tile_FaceVH16.StackOnLevel = CType(0, Short)
        Me.tile_FaceVH16.SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        Me.tile_FaceVH16.TabIndex = 25
        Me.tile_FaceVH16.Tag = "16"
        Me.tile_FaceVH16.tHeight = TelleRio.TileHeights.TH_16
        Me.tile_FaceVH16.TileBottom = 0
        Me.tile_FaceVH16.Type = TelleRio.TileTypes.None
        '
        'tile_FaceVH8
        '
        Me.tile_FaceVH8.ACADColor = "999"
        Me.tile_FaceVH8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tile_FaceVH8.BackgroundImage = CType(resources.GetObject("tile_FaceVH8.BackgroundImage"), System.Drawing.Image)
    End Sub

End Class
