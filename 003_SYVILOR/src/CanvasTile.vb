' Defines a draggable button that represents a tile, holding its height, type, placement type,
' surface material, cutout and type code as enum-backed properties. Setting Type is the central
' step: one Select Case picks the button colour, type code, sorting tag and often the surface
' material, and then the ACAD colour and caption are derived from those results. Setting
' TileHeight resizes the control straight from the enum value. MatchedSetTileConfiguration reads
' both Type and TileHeight to return a short code. A hover handler on picOption builds a
' multi-line tooltip of option rows from cTile and sifData.
Imports PBComm.cPriceLineInfoStructure
Imports PBComm

Public Class CanvasTile : Inherits DragButton.PBDragButton
#Region "Constructors"
    Public Sub New()
        '
        'This call is required by the Windows Form Designer.
        '
        InitializeComponent()
        ' Only the width is fixed here. The height stays at whatever InitializeComponent gave it
        ' until TileHeight is assigned, which copies the enum value into Height.
        Me.Width = 105
    End Sub
#End Region
#Region "Property definitions"
    'Variables
    Public PriceLine As cPriceLineInfoStructure.PriceLine
    Public options() As String = Nothing

    ''' <summary>
    ''' NA takes the implicit value 0 and is the initial value of Tile_PowerData. The lettered
    ''' members run from 1 to 12 with no gaps.
    ''' </summary>
    Public Enum PowerDataCutouts
        NA
        A = 1
        B = 2
        C = 3
        D = 4
        E = 5
        R = 6
        F = 7
        G = 8
        H = 9
        J = 10
        L = 11
        M = 12
    End Enum


    ''' <summary>
    ''' Each member's value is twice the number in its name, and the TileHeight setter copies that
    ''' value straight into Height, so TH_41 makes the control 82 high. No member is 0, so an unset
    ''' Tile_Height matches no named height.
    ''' </summary>
    Public Enum TileHeights
        TH_37 = 74
        TH_41 = 82
        TH_48 = 96
        TH_52 = 104
        TH_63 = 126

        TH_42 = 84
        TH_46 = 92
        TH_53 = 106
        TH_57 = 114
        TH_68 = 136

        TH_24 = 48
        TH_35 = 70

        TH_11 = 22
        TH_19 = 38
        TH_30 = 60

        TH_7 = 14
        TH_18 = 36
        TH_22 = 44
        TH_33 = 66
    End Enum

    Public Enum TilePosition
        NA
        T = 1
        M = 2
    End Enum

    ''' <summary>
    ''' P is set to 1 and the later members count on from it, so F is 2 and M is 8. NA (0) is the
    ''' initial value of Tile_SurfaceMaterial.
    ''' </summary>
    Public Enum TileSurfaceMaterial
        NA
        P = 1
        F
        R
        L
        W
        T
        X
        M
    End Enum

    ''' <summary>
    ''' Every member after FT180 = 1 is numbered implicitly, so inserting or reordering members
    ''' shifts every later value. The Type setter assigns these codes and falls back to NA for
    ''' unhandled types.
    ''' </summary>
    Public Enum TileTypeCodes
        NA
        FT180 = 1
        FT385
        FT170
        FT375
        FT171
        FT172
        FT17R
        FT371
        FT372
        FT37R
        FT184
        FT174
        FT185
        FT181
        FT188
        FT175
        FT178
        FT179
        FT183
        FT186
        FT176
        FT189
    End Enum

    ''' <summary>
    ''' Values after Veneer_Matched_Set = 1 are implicit. The Type setter handles every member
    ''' except NA and the four _BK variants, which reach its Case Else.
    ''' </summary>
    Public Enum TileTypes
        NA
        Veneer_Matched_Set = 1
        Upper_Markboard
        Lower_Debossed
        Upper_Debossed
        Lower_Painted
        Upper_Painted
        Acoustical_FH_Insert
        Acoustical_UZ_Insert
        Lower_Power_Data_Painted
        Lower_Power_Data_Fabric
        Lower_Power_Data_FabricR
        Lower_Power_Credenza_Height_Fabric
        Lower_Power_Credenza_Height_FabricR
        Lower_Power_Credenza_Height_Painted
        Upper_Power_Data_fabric
        Upper_Power_Data_fabricR
        Rail
        Monitor_Arm
        Monitor_Arm_Kit
        OffModule_Fabric
        OffModule_Painted
        OffModule_FabricR
        Lower_Open
        Upper_Open
        Upper_Window
        Upper_Window_Custom
        Lower_Open_BK
        Upper_Open_BK
        Upper_Window_BK
        Upper_Window_Custom_BK
        Full_Height_Tackable_Fabric
        Floor_Full_Height_Tackable_Fabric
        Floor_Lower_Tackable_Fabric
        Lower_Tackable_Fabric
        Upper_Tackable_Fabric
        Full_Height_Tackable_FabricR
        Floor_Full_Height_Tackable_FabricR
        Floor_Lower_Tackable_FabricR
        Lower_Tackable_FabricR
        Upper_Tackable_FabricR
        Full_Height_Laminate
        Floor_Full_Height_Laminate
        Floor_Lower_Laminate
        Lower_Laminate
        Upper_Laminate
        Full_Height_Veneer
        Floor_Full_Height_Veneer
        Floor_Lower_Veneer
        Lower_Veneer
        Upper_Veneer
    End Enum

    ''' <summary>
    ''' Tile_Height, Tile_Type, Tile_PlaceType and Tile_TileTypeCodes have no initializer, so they
    ''' start at 0. That is NA for the type enums and no named member for TileHeights.
    ''' </summary>
    Private Tile_Height As TileHeights
    Private Tile_Type As TileTypes
    ''' <summary>
    ''' Kept separate from Tile_Type. Setting Place_Type changes no colour, code, tag or caption.
    ''' </summary>
    Private Tile_PlaceType As TileTypes

    Private Tile_PowerData As PowerDataCutouts = PowerDataCutouts.NA
    Private Tile_position As TilePosition = TilePosition.NA
    Private Tile_TileTypeCodes As TileTypeCodes
    Private Tile_SurfaceMaterial As TileSurfaceMaterial = TileSurfaceMaterial.NA
    '------------------------------------------------------------
    'Define new properties
    Public Property Position() As TilePosition
        Get
            Return Me.Tile_position
        End Get
        Set(ByVal Value As TilePosition)
            Me.Tile_position = Value
        End Set
    End Property

    Public Property SurfaceMaterial() As TileSurfaceMaterial
        Get
            Return Me.Tile_SurfaceMaterial
        End Get
        Set(ByVal Value As TileSurfaceMaterial)
            Me.Tile_SurfaceMaterial = Value
        End Set
    End Property

    Public Property TileTypeCode() As TileTypeCodes
        Get
            Return Me.Tile_TileTypeCodes
        End Get
        Set(ByVal Value As TileTypeCodes)
            Me.Tile_TileTypeCodes = Value
        End Set
    End Property

    Public Property PowerDataCutout() As PowerDataCutouts
        Get
            Return Me.Tile_PowerData
        End Get
        Set(ByVal Value As PowerDataCutouts)
            Me.Tile_PowerData = Value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides the property from the designer's property grid, so height is set only
    ''' from code.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Property TileHeight() As TileHeights
        Get
            Return Me.Tile_Height
        End Get
        Set(ByVal Value As TileHeights)
            Me.Tile_Height = Value
            ' The enum value is used as the control height itself, so assigning TH_52 resizes the
            ' tile to 104.
            Me.Height = Me.Tile_Height
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property HeightSTR() As String
        Get
            ' The text comes from the stored enum through ConvertTileHeight_TH_STR, not from the
            ' control's current Height. If Height is changed directly, the two can disagree.
            Return ConvertTileHeight_TH_STR(Tile_Height)
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
   Public Property Place_Type() As TileTypes
        Get
            Return Me.Tile_PlaceType
        End Get
        Set(ByVal Value As TileTypes)
            Me.Tile_PlaceType = Value
        End Set
    End Property


    Public Property Type() As TileTypes
        Get
            Return Me.Tile_Type
        End Get
        Set(ByVal Value As TileTypes)
            ' The tag is cleared first so that a tile switched away from a fabric type loses its
            ' old "Fabric" tag. Every case below that picks tileColorFabric sets the tag again.
            Me.Tag = "" ' used for sorting of tiles

            ' Each handled case sets ButtonColor and TileTypeCode. SurfaceMaterial is assigned
            ' only in some cases, and cases that skip it, such as Rail or Upper_Window, keep
            ' whatever material the tile had before.
            Select Case Value
                Case TileTypes.Veneer_Matched_Set
                    Me.ButtonColor = cColor.colorWood
                    Me.TileTypeCode = TileTypeCodes.FT176
                Case TileTypes.Acoustical_FH_Insert, TileTypes.Acoustical_UZ_Insert
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT189
                    Me.Tag = "Fabric"
                Case TileTypes.Upper_Window_Custom
                    Me.ButtonColor = cColor.tileColorGlazed
                    Me.TileTypeCode = TileTypeCodes.FT186
                Case TileTypes.Upper_Window
                    Me.ButtonColor = cColor.tileColorGlazed
                    Me.TileTypeCode = TileTypeCodes.FT183

                Case TileTypes.Monitor_Arm_Kit
                    Me.ButtonColor = cColor.tileColorSteel
                    Me.TileTypeCode = TileTypeCodes.FT179
                Case TileTypes.Rail
                    Me.ButtonColor = cColor.tileColorFundation
                    Me.TileTypeCode = TileTypeCodes.FT175
                Case TileTypes.Monitor_Arm
                    Me.ButtonColor = cColor.tileColorFundation
                    Me.TileTypeCode = TileTypeCodes.FT178
                Case TileTypes.OffModule_Fabric
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT188
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.F
                ' The three off-module types all share FT188 and differ only in colour, tag and
                ' material (F, R or P).
                Case TileTypes.OffModule_FabricR
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT188
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.R
                Case TileTypes.OffModule_Painted
                    Me.ButtonColor = cColor.tileColorPerforated
                    Me.TileTypeCode = TileTypeCodes.FT188
                    Me.SurfaceMaterial = TileSurfaceMaterial.P
                ' Every upper surface variant from here through Upper_Markboard maps to FT181.
                ' They are told apart only by SurfaceMaterial: X, W, L, T, R, P and M.
                Case TileTypes.Upper_Debossed
                    Me.ButtonColor = cColor.tileColorPerforated
                    Me.TileTypeCode = TileTypeCodes.FT181
                    Me.SurfaceMaterial = TileSurfaceMaterial.X
                Case TileTypes.Upper_Veneer
                    Me.ButtonColor = cColor.tileColorWood
                    Me.TileTypeCode = TileTypeCodes.FT181
                    Me.SurfaceMaterial = TileSurfaceMaterial.W
                Case TileTypes.Upper_Laminate
                    Me.ButtonColor = cColor.tileColorWood
                    Me.TileTypeCode = TileTypeCodes.FT181
                    Me.SurfaceMaterial = TileSurfaceMaterial.L
                Case TileTypes.Upper_Tackable_Fabric
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT181
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.T
                Case TileTypes.Upper_Tackable_FabricR
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT181
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.R

                Case TileTypes.Upper_Painted
                    Me.ButtonColor = cColor.tileColorSteel
                    Me.TileTypeCode = TileTypeCodes.FT181
                    Me.SurfaceMaterial = TileSurfaceMaterial.P

                Case TileTypes.Upper_Markboard
                    Me.ButtonColor = cColor.tileColorWhiteboard
                    Me.TileTypeCode = TileTypeCodes.FT181
                    Me.SurfaceMaterial = TileSurfaceMaterial.M
                Case TileTypes.Upper_Open
                    Me.ButtonColor = cColor.tileColorOpen
                    Me.TileTypeCode = TileTypeCodes.FT185
                Case TileTypes.Lower_Open
                    Me.ButtonColor = cColor.tileColorOpen
                    Me.TileTypeCode = TileTypeCodes.FT174
                ' Both upper power-data variants share FT184 and set no SurfaceMaterial. The lower
                ' fabric, fabric R and painted variants below get the distinct codes FT172, FT17R
                ' and FT171.
                Case TileTypes.Upper_Power_Data_fabric, TileTypes.Upper_Power_Data_fabricR
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT184
                    Me.Tag = "Fabric"
                Case TileTypes.Lower_Power_Data_Fabric
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT172
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.F
                Case TileTypes.Lower_Power_Data_FabricR
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT17R
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.R
                Case TileTypes.Lower_Power_Data_Painted
                    Me.ButtonColor = cColor.tileColorFundation
                    Me.TileTypeCode = TileTypeCodes.FT171
                    Me.SurfaceMaterial = TileSurfaceMaterial.P

                ' Credenza-height variants follow the same pattern as the lower power-data ones,
                ' with codes FT372, FT37R and FT371.
                Case TileTypes.Lower_Power_Credenza_Height_Fabric
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT372
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.F
                Case TileTypes.Lower_Power_Credenza_Height_FabricR
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT37R
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.R
                Case TileTypes.Lower_Power_Credenza_Height_Painted
                    Me.ButtonColor = cColor.tileColorFundation
                    Me.TileTypeCode = TileTypeCodes.FT371
                    Me.SurfaceMaterial = TileSurfaceMaterial.P

                ' Floor full-height types map to FT385, floor lower types to FT375, plain lower
                ' types to FT170 and full-height types to FT180. Within each group, only colour,
                ' tag and material differ.
                Case TileTypes.Floor_Full_Height_Veneer
                    Me.ButtonColor = cColor.tileColorWood
                    Me.TileTypeCode = TileTypeCodes.FT385
                    Me.SurfaceMaterial = TileSurfaceMaterial.W
                Case TileTypes.Floor_Full_Height_Tackable_Fabric
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT385
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.T
                Case TileTypes.Floor_Full_Height_Tackable_FabricR
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT385
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.R
                Case TileTypes.Floor_Full_Height_Laminate
                    Me.ButtonColor = cColor.tileColorLaminate
                    Me.TileTypeCode = TileTypeCodes.FT385
                    Me.SurfaceMaterial = TileSurfaceMaterial.L
                Case TileTypes.Floor_Lower_Tackable_FabricR
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT375
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.R
                Case TileTypes.Floor_Lower_Tackable_Fabric
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT375
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.T
                Case TileTypes.Floor_Lower_Laminate
                    Me.ButtonColor = cColor.tileColorLaminate
                    Me.TileTypeCode = TileTypeCodes.FT375
                    Me.SurfaceMaterial = TileSurfaceMaterial.L
                Case TileTypes.Floor_Lower_Veneer
                    Me.ButtonColor = cColor.tileColorWood
                    Me.TileTypeCode = TileTypeCodes.FT375
                    Me.SurfaceMaterial = TileSurfaceMaterial.W
                Case TileTypes.Lower_Veneer
                    Me.ButtonColor = cColor.tileColorWood
                    Me.TileTypeCode = TileTypeCodes.FT170
                    Me.SurfaceMaterial = TileSurfaceMaterial.W
                Case TileTypes.Lower_Tackable_FabricR
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT170
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.R
                Case TileTypes.Lower_Tackable_Fabric
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT170
                    Me.SurfaceMaterial = TileSurfaceMaterial.T
                    Me.Tag = "Fabric"
                Case TileTypes.Lower_Painted
                    Me.ButtonColor = cColor.tileColorPerforated
                    Me.TileTypeCode = TileTypeCodes.FT170
                    Me.SurfaceMaterial = TileSurfaceMaterial.P
                Case TileTypes.Lower_Debossed
                    Me.ButtonColor = cColor.colorSteel
                    Me.TileTypeCode = TileTypeCodes.FT170
                    Me.SurfaceMaterial = TileSurfaceMaterial.X
                Case TileTypes.Lower_Laminate
                    Me.ButtonColor = cColor.colorLaminate
                    Me.TileTypeCode = TileTypeCodes.FT170
                    Me.SurfaceMaterial = TileSurfaceMaterial.L
                Case TileTypes.Full_Height_Veneer
                    Me.ButtonColor = cColor.colorWood
                    Me.TileTypeCode = TileTypeCodes.FT180
                    Me.SurfaceMaterial = TileSurfaceMaterial.W
                Case TileTypes.Full_Height_Tackable_Fabric
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT180
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.T
                Case TileTypes.Full_Height_Tackable_FabricR
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.TileTypeCode = TileTypeCodes.FT180
                    Me.Tag = "Fabric"
                    Me.SurfaceMaterial = TileSurfaceMaterial.R
                Case TileTypes.Full_Height_Laminate
                    Me.ButtonColor = cColor.tileColorLaminate
                    Me.TileTypeCode = TileTypeCodes.FT180
                    Me.SurfaceMaterial = TileSurfaceMaterial.L
                ' Unhandled types get code NA but keep the previous ButtonColor and
                ' SurfaceMaterial. The ACAD colour derived below therefore carries over from the
                ' last handled type.
                Case Else
                    Me.TileTypeCode = TileTypeCodes.NA
            End Select

            ' Stored only after the Select Case and before the caption is set, because TypeSTR
            ' reads Tile_Type. Storing it after the caption line would label the tile with the old
            ' type.
            Me.Tile_Type = Value
            ' Derived from the colour the Select Case just chose, so this line must come after it.
            Me.ACADColor = cColor.FindACAD_Color(Me.ButtonColor)

            Me.Caption = Me.TypeSTR
        End Set
    End Property
    ''' <summary>
    ''' Like HeightSTR, this returns the stored field passed through a converter and keeps no text
    ''' of its own.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property TypeSTR() As String
        Get
            Return ConvertTileType_TT_STR(Me.Tile_Type)
        End Get
    End Property
#End Region
#Region "Methods"
    ''' <summary>
    ''' Returns a code only for Veneer_Matched_Set tiles at one of three heights: TH_41 gives "AW",
    ''' TH_52 gives "BW" and TH_63 gives "CW". Any other height, including an unset height of 0, or
    ''' any other type returns an empty string.
    ''' </summary>
    Public Function MatchedSetTileConfiguration() As String
        If (Me.Type = TileTypes.Veneer_Matched_Set) Then
            If (Me.TileHeight = TileHeights.TH_41) Then
                Return "AW"
            ElseIf (Me.TileHeight = TileHeights.TH_52) Then
                Return "BW"
            ElseIf (Me.TileHeight = TileHeights.TH_63) Then
                Return "CW"
            Else
                Return ""
            End If
        Else
            Return ""
        End If
    End Function
#End Region
#Region "Mouse Handlers"
    '
    '-------------------------------------------------------------------------
    'CanvasTile related functions
    Private Sub picOption_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles picOption.MouseHover
        ' With tips turned off, the handler changes nothing, so any tooltip text set earlier stays
        ' attached to the sender.
        If boolViewTips = True Then
            ' The option table is built only when TileON_Counter is positive or the tile is
            ' Complete; otherwise the tooltip text is cleared. Or, unlike OrElse, evaluates both
            ' operands every time.
            If TileON_Counter > 0 Or Me.Complete Then
                Dim oComm As New cComm
                ' The header row reuses the row formatter, with count 1 and the two column titles,
                ' followed by a dashed separator line.
                Dim strRoot As String = oComm.OptionsOnToolTip(1, "Option", "Description")
                strRoot = strRoot & "-----------------------------------------------------"
                ' The title shows the tile's PartNumber, while the body starts with sifData.PD
                ' followed by a blank line. Lines are separated by vbCr.
                Me.ToolTip.ToolTipTitle = Me.PartNumber
                Dim strTT As String = sifData.PD & vbCr & vbCr
                strTT = strTT & strRoot & vbCr
                '
                Dim i As Integer
                Dim j As Integer
                ' Both loops are 1-based. j walks the groups up to cTile(Me.Index).GTable_Counter,
                ' and i walks the entries of group j up to TileON_Level(j). If GTable_Counter is
                ' 0, only the header appears. For example, two groups with levels 3 and 1 add four
                ' rows.
                For j = 1 To cTile(Me.Index).GTable_Counter
                    For i = 1 To cTile(Me.Index).TileON_Level(j)
                        ' Each row pairs the option name and description found at the same (j, i)
                        ' in sifData.ONs and sifData.ODs. TileON_Counter is passed for every row,
                        ' while the header was passed 1.
                        strTT = strTT & oComm.OptionsOnToolTip(TileON_Counter, sifData.ONs(j, i), sifData.ODs(j, i))
                    Next i
                Next
                ' The finished text is attached to sender, the control that raised the hover, and
                ' not to the tile itself.
                Me.ToolTip.SetToolTip(sender, strTT)
                oComm = Nothing
            Else
                Me.ToolTip.SetToolTip(sender, "")
            End If
        End If
    End Sub


#End Region
End Class
