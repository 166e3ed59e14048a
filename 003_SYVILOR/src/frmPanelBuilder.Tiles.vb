Imports DragButton.PBDragButton

''' <summary>
''' Placing tiles: the frame a dragged tile is on, the tile snapped onto its level, and the part
''' number and picture a placed tile shows.
''' </summary>
Partial Public Class frmPanelBuilder

    ''' <summary>
    ''' The frame the tile's top is on: 0 for the base frame, 1 to 3 for the add-ons stacked on it.
    ''' </summary>
    Private Function CheckTileStackOnLevel(ByVal index As Integer) As Short
        For i As Integer = cPanel(0).StackOnCount To 1 Step -1
            If cTile(index).Top + TILEDRIFTALLOWANCE < Outsidepanel(i).Bottom + panelTop Then Return CShort(i)
        Next
        Return 0
    End Function

    ''' <summary>
    ''' The top of tile level n (1 to 7) in form coordinates, as SetupPanelLevel set it; 0 is the
    ''' bottom of the base frame.
    ''' </summary>
    Private Function LevelTop(ByVal level As Integer) As Integer
        Return CInt(Choose(level + 1, Tile_Level0, Tile_Level1, Tile_Level2, Tile_Level3, Tile_Level4, Tile_Level5, Tile_Level6, Tile_Level7))
    End Function

    ''' <summary>
    ''' Puts the tile with its top on its level, at the left of the outside or inside panel, and
    ''' records it as placed there.
    ''' </summary>
    Private Sub SnapTileIntoPlace(ByVal index As Integer, ByVal location As PanelLocations)
        With cTile(index)
            .Left = If(location = PanelLocations.Inside, insidePanelLeft, outsidePanelLeft)
            .Top = LevelTop(.Level)
            .PanelLocation = location
            .Placed = True
            .Place_Type = .Type
            .PlacedLeft = .Left
            .PlacedTop = .Top
            .PlacedLevel = .Level
            .PlacedLocation = location
            .BringToFront()
        End With
    End Sub

    ''' <summary>
    ''' A placed tile shows its part number when part numbers are on, else the name of its kind.
    ''' </summary>
    Private Sub AssignTilePartnumber(ByVal index As Integer)
        With cTile(index)
            If Not .Placed Then Exit Sub
            .Caption = If(boolViewPartNumber, .PartNumber, .TypeSTR)
        End With
    End Sub

    ''' <summary>
    ''' With Graphic on, a placed tile shows the picture of its kind and height; kinds with no
    ''' picture (the fabric tiles) show their colour.
    ''' </summary>
    Private Sub AssignTileImage(ByVal index As Integer)
        Dim t As CanvasTile = cTile(index)
        Dim h As String = CInt(t.HeightSTR).ToString()
        Dim name As String = ""
        Select Case t.Type
            Case CanvasTile.TileTypes.Veneer_Matched_Set
                name = "woodMatch" & h
            Case CanvasTile.TileTypes.Upper_Markboard
                name = "Markboard" & h
            Case CanvasTile.TileTypes.Lower_Debossed, CanvasTile.TileTypes.Upper_Debossed
                name = "Depossed" & h
            Case CanvasTile.TileTypes.Lower_Painted, CanvasTile.TileTypes.Upper_Painted, CanvasTile.TileTypes.OffModule_Painted
                name = "Painted" & h
            Case CanvasTile.TileTypes.Lower_Power_Data_Painted
                name = "LowerPowerPainted" & h
            Case CanvasTile.TileTypes.Lower_Power_Data_Fabric, CanvasTile.TileTypes.Lower_Power_Data_FabricR
                name = "LowerPowerFabric" & h & "1"
            Case CanvasTile.TileTypes.Upper_Power_Data_fabric, CanvasTile.TileTypes.Upper_Power_Data_fabricR
                name = "UpperPowerPainted" & h
            Case CanvasTile.TileTypes.Lower_Power_Credenza_Height_Fabric, CanvasTile.TileTypes.Lower_Power_Credenza_Height_FabricR
                name = "PowerLowCredenzaHeightFabric" & h
            Case CanvasTile.TileTypes.Lower_Power_Credenza_Height_Painted
                name = "PowerLowCredenzaHeightPainted" & h
            Case CanvasTile.TileTypes.Rail, CanvasTile.TileTypes.Monitor_Arm, CanvasTile.TileTypes.Monitor_Arm_Kit
                name = "Rail" & h
            Case CanvasTile.TileTypes.Lower_Open, CanvasTile.TileTypes.Upper_Open, CanvasTile.TileTypes.Lower_Open_BK, CanvasTile.TileTypes.Upper_Open_BK
                name = "Open" & h
            Case CanvasTile.TileTypes.Upper_Window, CanvasTile.TileTypes.Upper_Window_Custom, CanvasTile.TileTypes.Upper_Window_BK, CanvasTile.TileTypes.Upper_Window_Custom_BK
                name = "windwo" & h
            Case CanvasTile.TileTypes.Lower_Laminate, CanvasTile.TileTypes.Upper_Laminate, CanvasTile.TileTypes.Full_Height_Laminate, CanvasTile.TileTypes.Floor_Full_Height_Laminate, CanvasTile.TileTypes.Floor_Lower_Laminate
                name = "Laminate" & h
            Case CanvasTile.TileTypes.Lower_Veneer, CanvasTile.TileTypes.Upper_Veneer, CanvasTile.TileTypes.Full_Height_Veneer, CanvasTile.TileTypes.Floor_Full_Height_Veneer, CanvasTile.TileTypes.Floor_Lower_Veneer
                name = "Veneer" & h
        End Select
        If Not (t.Placed And boolViewImgOnTile) Or name = "" Then
            t.Picture = Nothing
        Else
            ' The pictures are named as the art came ("open22" beside "Open33").
            My.Resources.ResourceManager.IgnoreCase = True
            t.Picture = CType(My.Resources.ResourceManager.GetObject(name, My.Resources.Culture), Image)
        End If
    End Sub

End Class
