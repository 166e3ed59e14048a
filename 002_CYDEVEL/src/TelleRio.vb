' Represents one tile as a draggable button whose look follows its tile type. Setting Type picks
' ButtonColor and Tag from the type and, for several types, from the surface material already
' stored. It then stores the type, derives ACADColor from the chosen color through the shared
' mDeclare.cColor, and recomputes the caption from type and height. SurfaceMaterial and tHeight
' store their values without recoloring or recaptioning, so material should be set before Type,
' and a height change reaches the caption only on the next Type assignment. Hovering the option
' picture builds a tooltip from the option table of the mDeclare.cTile entry at this control's
' Index.
Imports PBComm.cComm
Imports PBComm.cColor
Public Class TelleRio
    Inherits DragButton.PBDragButton
    Public PriceLine As PBComm.cPriceLineInfoStructure.PriceLine
    Enum TileMarkerTray
        Tray = 1
        None3 = 0
    End Enum
    Enum PerforInsert
        None2 = 0
        Present = 1
    End Enum
    Enum TilePositions
        Top = 1
        Middle = 2
        Bottom = 3
        NA = 0
    End Enum
    ''' <summary>
    ''' Each value is a control height, in the same units as Height, equal to twice the number in
    ''' the member name: TH_8 is 0.5*32 = 16, TH_22 is 1.375*32 = 44, and TH_70 is 4.375*32 = 140.
    ''' Every product is whole, so CInt never rounds.
    ''' </summary>
    Enum TileHeights
        ''' <summary>
        ''' TH_0 is 1 rather than 0, so assigning it through tHeight leaves the control one unit
        ''' tall instead of zero.
        ''' </summary>
        TH_0 = 1
        TH_8 = CInt(0.5 * 32)
        TH_12 = CInt(0.75 * 32) '08/24/07
        TH_16 = 32
        TH_20 = CInt(1.25 * 32) '08/24/07
        TH_24 = CInt(1.5 * 32) '08/28/07
        TH_32 = CInt(2 * 32)
        TH_40 = CInt(2.5 * 32)
        TH_48 = CInt(3 * 32)
        TH_56 = CInt(3.5 * 32)

        TH_64 = CInt(4 * 32)
        TH_22 = CInt(1.375 * 32)
        TH_30 = CInt(1.875 * 32)
        TH_38 = CInt(2.375 * 32)
        TH_46 = CInt(2.875 * 32)
        TH_54 = CInt(3.375 * 32)
        TH_62 = CInt(3.875 * 32)
        TH_70 = CInt(4.375 * 32)
    End Enum
    Enum MatchedWoodSet
        SetA = 1
        SetB = 2
        SetC = 3
        SetD = 4
    End Enum
    Enum TileSurfaceMaterial
        '------------------Steel--------------------Steel
        'ACO BME	    ACO SEXPR	1-2	8,12,16,20,24	    1	                            0
        'T-RAIL C1011   T-RAIL C1011 SEXP 1-2	8-24	    3	                            1	      1440
        'BG03
        'BG07
        'AP2W7
        None4 = 0 '-------------No material
        Steel = 1  '-----------Paint
        '---------------------------------------------------------------------------------------------------------------------------
        'C1007 & C1008	    C1007 & C1008 SEXPR	1-2	     8-24	3	                           2	     1442 
        'INFRACKTVE GRC	    INFRACKTVE GRCSEXPR	1	     8-20	3	                           2	     1442
        'INFRACKTVE VRC	    INFRACKTVE VRCSEXPR	1	     8-20	3	                           2	     1442
        'BCVIV & BCVRV	    BCVIV & BCVRV SEXPR	1-2	     8-24	3	                           2	     1442
        'BBxx	            BBxx SEXPR	            1	     8,20	3	                           2	     1442
        Grasscloth = 2 ' ----------Dot/Grasscloth
        '---------------------------------------------------------------------------------------------------------------------------
        'Fabric L/I
        'fabric L
        'fabric R 00/11/23
        'fabric M
        'fabric N 00/11/23
        Fabric = 3
        '-------------------------------------------------------------------------------------------------------------------------------
        'BomB
        'BomS
        Foundation = 4 'Reveal
        '-------------------------------------------------------------------------------------------------------------------------------
        'WB3
        'C1009
        'C1041
        WoodFinish = 5 '--Wood
        '-------------------------------------------------------------------------------------------------------------------------------
        'AS
        Wood = 6 '--clear
        '-------------------------------------------------------------------------------------------------------------------------------
    End Enum
    ''' <summary>
    ''' Members carry fixed numeric codes. None (0) is the default and matches no branch of the Type
    ''' setter, so assigning it keeps the previous ButtonColor and Tag.
    ''' </summary>
    Enum TileTypes
        Face = 1420    'Factory Face Tiles
        Architectural_Fabric = 1445
        Architectural_Veneer = 1446
        Architectral_Veneer_Matched = 1447
        Off_Module_Upper = 1480
        Off_Module_Lower = 1481
        Acoustical_65_20 = 1423 'CBGx65AB
        Acoustical_60_21 = 1424 'BAGM21N, BAGM21P
        Tackable = 1422      'Manufacture mat
        Cable_Access = 1436
        Cable_Channel = 1433
        Bltln_Face = 1429
        Cable_Mgmt = 1434
        Window = 1415
        Open = 1440
        Open_Squared = 1444
        Perforated_Squares = 1441
        Perforated_Dots = 1442
        Rail = 1425
        Monitor_Arm = 1452
        Monitor_Arm_Rail = 1453
        Marker = 1426
        Marker_w_wo_tray = 1438
        Vert_Storage = 1450
        None = 0
        Open_Bk = 2
        OpenSqr_Bk = 3
    End Enum
    Private tile_Type As TileTypes = TileTypes.None                 'The type of tile in the Ethospace database.
    ''' <summary>
    ''' Held apart from tile_Type; Place_Type sets it with no effect on color, tag or caption.
    ''' </summary>
    Private tile_PlacedType As TileTypes = TileTypes.None
    Private tile_surfaceMaterial As TileSurfaceMaterial = TileSurfaceMaterial.None4
    ''' <summary>
    ''' Starts as TH_8 (16), but nothing copies it into Height until tHeight is assigned, so a new
    ''' control keeps its designer height.
    ''' </summary>
    Private tile_height As TileHeights = TileHeights.TH_8           'The height of the current tile
    Private Tile_position As TilePositions
    Private Tile_insert As PerforInsert = PerforInsert.None2
    Private Tile_markerTray As TileMarkerTray = TileMarkerTray.None3

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        tile_height = TileHeights.TH_8
        ' Runs the Type setter once. None matches no case, so ButtonColor and Tag keep their
        ' designer values while ACADColor and Caption are computed for an empty type.
        Me.Type = TileTypes.None
        Me.Width = 105   '--v3.2.3.900 07/03/2013

    End Sub
    Property Marktray() As TileMarkerTray
        Get
            Return Tile_markerTray
        End Get
        Set(ByVal value As TileMarkerTray)
            Tile_markerTray = value
        End Set
    End Property
    Property Insert() As PerforInsert
        Get
            Return Tile_insert
        End Get
        Set(ByVal value As PerforInsert)
            Tile_insert = value
        End Set
    End Property
    Property Position() As TilePositions
        Get
            Return Tile_position
        End Get
        Set(ByVal value As TilePositions)
            Tile_position = value
        End Set
    End Property
    ''' <summary>
    ''' The setter writes the enum value straight into Height, so TH_16 makes the control 32 tall.
    ''' Caption is not refreshed here even though TypeSTR depends on the height.
    ''' </summary>
    Property tHeight() As TileHeights
        Get
            Return tile_height
        End Get
        Set(ByVal Value As TileHeights)
            tile_height = Value
            Me.Height = tile_height
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the designer property grid; the text comes from ConvertTileHeight_TH_STR applied
    ''' to the stored height.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    ReadOnly Property HeightSTR() As String
        Get
            Return ConvertTileHeight_TH_STR(tile_height)
        End Get
    End Property
    Property Type() As TileTypes
        Get
            Return tile_Type
        End Get
        Set(ByVal Value As TileTypes)
            ' Order matters, because the Off_Module, cable and Face branches read the material
            ' already stored. SurfaceMaterial = Grasscloth followed by Type = Face gives
            ' tileColorGrasscloth and an empty Tag; the reverse order colors the tile from
            ' whatever material was stored before.
            Select Case Value
                Case TileTypes.Open_Bk, TileTypes.OpenSqr_Bk, TileTypes.Open, TileTypes.Open_Squared
                    Me.ButtonColor = cColor.tileColorOpen
                    Me.Tag = ""
                Case TileTypes.Off_Module_Upper, TileTypes.Off_Module_Lower
                    ' Every branch that picks tileColorFabric sets Tag to the shared
                    ' mDeclare.Fabric text, and every other matching branch clears Tag to an empty
                    ' string.
                    If tile_surfaceMaterial = TileSurfaceMaterial.Fabric Then
                        Me.ButtonColor = cColor.tileColorFabric
                        Me.Tag = mDeclare.Fabric
                    Else
                        Me.ButtonColor = cColor.tileColorSteel
                        Me.Tag = ""
                    End If
                Case TileTypes.Cable_Channel, TileTypes.Cable_Mgmt, TileTypes.Cable_Access
                    If SurfaceMaterial = TileSurfaceMaterial.Fabric Then
                        Me.ButtonColor = cColor.tileColorFabric
                        Me.Tag = mDeclare.Fabric
                    Else
                        ' Non-fabric cable tiles use colorSteel, while non-fabric off-module tiles
                        ' use tileColorSteel, so the two groups can differ in color.
                        Me.ButtonColor = cColor.colorSteel
                        Me.Tag = ""
                    End If
                Case TileTypes.Architectural_Fabric
                    Me.ButtonColor = cColor.tileColorFabric
                    ' This is the only branch that changes the material, forcing it to Fabric.
                    Me.SurfaceMaterial = TileSurfaceMaterial.Fabric
                    Me.Tag = mDeclare.Fabric
                Case TileTypes.Tackable, TileTypes.Acoustical_60_21, TileTypes.Acoustical_65_20
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.Tag = mDeclare.Fabric
                Case TileTypes.Window
                    Me.ButtonColor = cColor.tileColorGlazed
                    Me.Tag = ""
                Case TileTypes.Architectural_Veneer, TileTypes.Architectral_Veneer_Matched
                    Me.ButtonColor = cColor.tileColorWood
                    Me.Tag = ""
                Case TileTypes.Marker, TileTypes.Marker_w_wo_tray
                    Me.ButtonColor = cColor.tileColorWhiteboard
                    Me.Tag = ""
                Case TileTypes.Vert_Storage
                    Me.ButtonColor = cColor.tileColorSteel
                    Me.Tag = ""
                Case TileTypes.Rail, TileTypes.Monitor_Arm, TileTypes.Monitor_Arm_Rail
                    Me.Tag = ""
                    Me.ButtonColor = cColor.tileColorSteel
                Case TileTypes.Perforated_Dots, TileTypes.Perforated_Squares
                    Me.ButtonColor = cColor.tileColorPerforated
                    Me.Tag = ""
                ' With material None4, none of the inner branches matches, so a Face or Bltln_Face
                ' tile keeps its previous ButtonColor and Tag. Wood and WoodFinish both give
                ' colorWood.
                Case TileTypes.Face, TileTypes.Bltln_Face   '--1/21/2008
                    '--Factory tile
                    If SurfaceMaterial = TileSurfaceMaterial.Fabric Then
                        Me.Tag = mDeclare.Fabric
                        Me.ButtonColor = cColor.tileColorFabric
                    ElseIf SurfaceMaterial = TileSurfaceMaterial.Grasscloth Then
                        Me.ButtonColor = cColor.tileColorGrasscloth
                        Me.Tag = ""
                    ElseIf SurfaceMaterial = TileSurfaceMaterial.Wood Then
                        Me.ButtonColor = cColor.colorWood
                        Me.Tag = ""
                    ElseIf SurfaceMaterial = TileSurfaceMaterial.Steel Then
                        Me.ButtonColor = cColor.colorSteel
                        Me.Tag = ""
                    ElseIf SurfaceMaterial = TileSurfaceMaterial.Foundation Then
                        Me.ButtonColor = cColor.tileColorFundation
                        Me.Tag = ""
                    ElseIf SurfaceMaterial = TileSurfaceMaterial.WoodFinish Then
                        Me.ButtonColor = cColor.colorWood
                        Me.Tag = ""
                    End If
            End Select
            ' The type is stored only after the color is chosen; the caption below reads
            ' tile_Type, so it must already hold the new value.
            tile_Type = Value
            ' Derived from ButtonColor on every assignment, including cases where ButtonColor was
            ' left unchanged.
            ACADColor = mDeclare.cColor.FindACAD_Color(ButtonColor)
            Me.Caption = Me.TypeSTR
            Me.Refresh()
        End Set
    End Property
    Property Place_Type() As TileTypes
        Get
            Return tile_PlacedType
        End Get
        Set(ByVal value As TileTypes)
            tile_PlacedType = value
        End Set
    End Property
    ''' <summary>
    ''' Depends on both tile_Type and tile_height, but Caption picks it up only when Type is
    ''' assigned.
    ''' </summary>
    ReadOnly Property TypeSTR() As String
        Get
            Return ConvertTileType_TT_STR(tile_Type, tile_height)
        End Get
    End Property

    ''' <summary>
    ''' Stores the material only; the tile is not recolored until Type is assigned again.
    ''' </summary>
    Property SurfaceMaterial() As TileSurfaceMaterial
        Get
            Return tile_surfaceMaterial
        End Get
        Set(ByVal Value As TileSurfaceMaterial)
            tile_surfaceMaterial = Value
        End Set
    End Property

    ''' <summary>
    ''' Works only while the shared boolViewTips flag is on. A tip listing options is built when
    ''' TileON_Counter is positive or Complete is set; otherwise the sender's tip is cleared.
    ''' </summary>
    Private Sub picOption_MouseHover(sender As Object, e As System.EventArgs) Handles picOption.MouseHover

        If boolViewTips = True Then

            '--project level has been selected, or an option mouse is over a complete tile
            If (TileON_Counter > 0 Or Complete) Then
                Dim cOption As PBComm.cComm = New PBComm.cComm
                ' The header row comes from OptionsOnToolTip with 1 and two column titles,
                ' followed by a dash separator. The body starts with sifData.PD and a blank line.
                Dim strOptTip As String = cOption.OptionsOnToolTip(1, "Option", "Description")
                Dim AllOptions As String
                strOptTip = strOptTip & "-----------------------------------------------------"
                Me.ToolTip.ToolTipTitle = PartNumber
                AllOptions = sifData.PD & vbCr & vbCr
                AllOptions = AllOptions & strOptTip & vbCr
                ' Reads the option table from the shared mDeclare.cTile entry at this control's
                ' Index rather than from Me. Levels and entries count from 1, and with zero levels
                ' the tip holds only the header.
                Dim Levels As Integer = mDeclare.cTile(Me.Index).GTable_Counter
                Dim Count As Integer
                Dim i As Integer
                For Count = 1 To Levels Step 1
                    Dim Options As Integer = mDeclare.cTile(Me.Index).TileON_Level(Count)
                    For i = 1 To Options Step 1
                        ' Appends the text that OptionsOnToolTip builds from TileON_Counter and
                        ' the ONs and ODs cells at this level and position.
                        AllOptions = AllOptions & cOption.OptionsOnToolTip(TileON_Counter, sifData.ONs(Count, i), sifData.ODs(Count, i))
                    Next i
                Next Count
                ' The tip is attached to the sender, the picture that raised the hover, rather
                ' than to the whole tile.
                Me.ToolTip.SetToolTip(sender, AllOptions)
                cOption = Nothing
            Else
                '--clear the tips
                Me.ToolTip.SetToolTip(sender, "")
            End If

        End If
    End Sub
End Class
