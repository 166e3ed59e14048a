Imports System.IO
Imports PBComm.cSifDataStructure
Imports DragButton.PBDragButton

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Panel type files (.pty)"
    ''' <summary>
    ''' True when the file is the type already open; it is then not loaded again.
    ''' </summary>
    Private Function IsFileOpened(ByVal filePath As String) As Boolean
        If String.Compare(TypeFileName(filePath), FileOpened, True) <> 0 Then Return False
        Status_Text_Icon(FileOpened & " is already open.", Nothing)
        Return True
    End Function

    ''' <summary>
    ''' The file name of a path written with either separator.
    ''' </summary>
    Private Function TypeFileName(ByVal filePath As String) As String
        Return filePath.Substring(filePath.LastIndexOfAny({"\"c, "/"c}) + 1)
    End Function

    ''' <summary>
    ''' Reads back all that Save_PTY writes and redraws the type: the frames first, then the tiles
    ''' on them. False when the file does not exist.
    ''' </summary>
    Private Function Load_PTY(ByVal filePath As String) As Boolean
        If Not File.Exists(filePath) Then
            Status_Text_Icon(TypeFileName(filePath) & " not found.", Nothing)
            Return False
        End If
        Dim P As Func(Of String, String) = Function(key) cmm.INI_Read("Panels", key, filePath, "")
        Dim T As Func(Of String, String) = Function(key) cmm.INI_Read("Tiles", key, filePath, "")
        Dim e As Integer

        ClearFrame()

        With cPanel(0)
            strsifTag3 = P("strsifTag3")
            .frameTopCap = CInt(Val(P("Top Cap")))
            .FrameTopCapType = CInt(Val(P("Top Cap Type")))
            .TopcapCutout = CInt(Val(P("Top Cap Cut out")))
            If .frameTopCap <> cCanvasPanel.FrameTopCaps.NONE And Not .frameTopCap = cCanvasPanel.FrameTopCaps.Continuous Then
                .TopTrimOptionComplete = CBool(P("0_trON_Complete"))
                .TopTrimON_Counter = CInt(Val(P("0_0_trON_Counter")))
                .TopTrim_Gtable_Counter = CInt(Val(P("0_trGtable_Counter")))
                .TopTrimON_Level = ReadLevels(P, "0_", "_trON_G_Counter", .TopTrim_Gtable_Counter)
                ' Save_PTY writes these keys with its loop counter after the loop: 0 for no
                ' group, otherwise the count + 1.
                e = If(.TopTrim_Gtable_Counter > 0, .TopTrim_Gtable_Counter + 1, 0)
                .TopTrimOption = ReadSifData(P, "0_" & e & "_tr", "0_", "_tr", .TopTrimON_Level)
                .TopTrimOptions = Joined(.TopTrimOption.ONs, .TopTrimON_Level)
                .TopTrimOptiondescriptions = Joined(.TopTrimOption.ODs, .TopTrimON_Level)
                picTopTrimOption.Image = If(.TopTrimOptionComplete, My.Resources.Complete, My.Resources.Incomplete)
            End If
        End With

        For d As Integer = 0 To 3
            If P(d & "_Visible") = "True" Then
                With cPanel(d)
                    .Index = d
                    .Visible = True
                    .pHeight = ConvertPanelHeight_STR_PH(P(d & "_pHeightSTR"))
                    .Type = ConvertPanelType_STR_PT(CInt(Val(P(d & "_pType"))))
                    .PartNumber = P(d & "_pPartNumber")
                    .BaseTypeOption = CInt(Val(P(d & "_pBaseOption")))
                    .TopScreenGlassType = CInt(Val(P(d & "_pTopScreenGlassType")))
                    .TopCapMaterial = CInt(Val(P(d & "_pTopCapMaterial")))
                    .pArchitecturalFoot = P(d & "_pArchitecturalFoot")
                    .pDoorType = CInt(Val(P(d & "_pDoorType")))
                    .Complete = CBool(P(d & "_pComplete"))
                    .FrameON_Counter = CInt(Val(P(d & "_pONCounter")))
                    .GTable_Counter = CInt(Val(P(d & "_pGtableCounter")))
                    .FrameON_Level = ReadLevels(P, d & "_", "_pONGtableCounter", .GTable_Counter)
                    .sifData = ReadSifData(P, d & "_p", d & "_", "_p", .FrameON_Level)
                    .FrameOptions = Joined(.sifData.ONs, .FrameON_Level)
                    .FrameOptionDescriptions = Joined(.sifData.ODs, .FrameON_Level)
                End With
                ShowLoadedFrame(d)
            End If
        Next

        For d As Integer = 0 To 18
            If T("Tile_" & d & "_tPlaced") = "True" Then
                Dim k As String = "Tile_" & d & "_t"
                With cTile(d)
                    ' Type first: it sets the colour, code and material that the keys below override.
                    .Type = ConvertTileType_Num_TT(CInt(Val(T(k & "Type"))))
                    .TileHeight = ConvertTileHeight_STR_TH(T(k & "HeightSTR"))
                    .ButtonColor = ColorTranslator.FromOle(CInt(Val(T(k & "Color"))))
                    .ACADColor = T(k & "Color_ACAD")
                    .Enabled = CBool(T(k & "Enabled"))
                    .StackOnLevel = CShort(Val(T(k & "StackOnLevel")))
                    .Level = CShort(Val(T(k & "Level")))
                    .PanelLocation = ConvertLocation_STR_PL(T(k & "LocationSTR"))
                    .Position = CInt(Val(T(k & "Position")))
                    .SurfaceMaterial = CInt(Val(T(k & "SurfaceMaterial")))
                    .TileTypeCode = CInt(Val(T(k & "TileTypeCode")))
                    .PowerDataCutout = CInt(Val(T(k & "PowerDataCutout")))
                    .TileON_Counter = CInt(Val(T(k & "ONCounter")))
                    .GTable_Counter = CInt(Val(T(k & "GtableCounter")))
                    .TileON_Level = ReadLevels(T, "Tile_" & d & "_", "_tONGtableCounter", .GTable_Counter)
                    .sifData = ReadSifData(T, k, "Tile_" & d & "_", "_t", .TileON_Level)
                    .TileOptions = Joined(.sifData.ONs, .TileON_Level)
                    .TileOptionDescriptions = Joined(.sifData.ODs, .TileON_Level)
                    .Complete = CBool(T(k & "Complete"))
                    .Index = CShort(d)
                    .Placed = True
                    .Place_Type = .Type
                    .PlacedLevel = .Level
                    .PlacedLocation = .PanelLocation
                    .PartNumber = FindPartNumber_Tile(d, .HeightSTR, "xx")
                    .Visible = True
                End With
                SnapTileIntoPlace(d, cTile(d).PanelLocation)
                AssignTilePartnumber(d)
                AssignTileImage(d)
            End If
        Next

        For d As Integer = 1 To 10
            ' A file without the legend keeps the one in use.
            ColorColor(d) = ColorTranslator.FromOle(CInt(Val(cmm.INI_Read("Color", "Color_" & d & "_Color", filePath, CStr(ColorTranslator.ToOle(ColorColor(d)))))))
            ColorText(d) = cmm.INI_Read("Color", "Color_" & d & "_Text", filePath, ColorText(d))
        Next

        FileOpened = TypeFileName(filePath)
        strPanelTypeName = Path.GetFileNameWithoutExtension(FileOpened)
        cboTypes.Text = strPanelTypeName
        cPanel(0).TypeDescription = cmm.INI_Read("PanelBuilder Info", "Panel Type Description", filePath, "")
        txtPanelTypeDescription.Text = cPanel(0).TypeDescription
        pnlType.Visible = True
        pnlDesign.Refresh()
        typeChanged = False
        Return True
    End Function

    ''' <summary>
    ''' The option count of each group, 1 to groups, as Save_PTY writes them.
    ''' </summary>
    Private Function ReadLevels(ByVal read As Func(Of String, String), ByVal prefix As String, ByVal suffix As String, ByVal groups As Integer) As Integer()
        Dim levels(groups) As Integer
        For g As Integer = 1 To groups
            levels(g) = CInt(Val(read(prefix & g & suffix)))
        Next
        Return levels
    End Function

    ''' <summary>
    ''' A part's catalog data: the PD..VO keys after fields, the options after
    ''' options &amp; group_option &amp; kind. Options Save_PTY skipped read back as "".
    ''' </summary>
    Private Function ReadSifData(ByVal read As Func(Of String, String), ByVal fields As String, ByVal options As String, ByVal kind As String, ByVal levels() As Integer) As SifData
        Dim s As New SifData
        s.PD = read(fields & "PD") : s.PL = read(fields & "PL") : s.WT = read(fields & "WT") : s.PZ = read(fields & "PZ")
        s.IM = read(fields & "IM") : s.CG = read(fields & "CG") : s.VO = read(fields & "VO")
        Dim groups As Integer = levels.Length - 1
        Dim most As Integer = If(groups > 0, levels.Max(), 0)
        ReDim s.ONs(groups, most), s.ODs(groups, most), s.OGs(groups, most), s.OLs(groups, most)
        For g As Integer = 1 To groups
            For o As Integer = 1 To levels(g)
                Dim k As String = options & g & "_" & o & kind
                s.ONs(g, o) = read(k & "ON") : s.ODs(g, o) = read(k & "OD")
                s.OGs(g, o) = read(k & "OG") : s.OLs(g, o) = read(k & "OL")
            Next
        Next
        Return s
    End Function

    ''' <summary>
    ''' The options string the catalog reply gives (and Catalog View hands back): the values of
    ''' groups 1 to the last, each followed by a space.
    ''' </summary>
    Private Function Joined(ByVal values(,) As String, ByVal levels() As Integer) As String
        Dim s As String = ""
        For g As Integer = 1 To levels.Length - 1
            For o As Integer = 1 To levels(g)
                s &= values(g, o) & " "
            Next
        Next
        Return s
    End Function

    ''' <summary>
    ''' Draws a frame read from a file as placing it from the palette does, without its dialogs.
    ''' </summary>
    Private Sub ShowLoadedFrame(ByVal index As Integer)
        If index = 0 Then
            SetBaseFrameInfo(cPanel(0).Type, False)
        Else
            cPanel(0).Stacking_Add(cPanel(index).pHeight, cPanel(index).Type)
            Addon_Added(index)
        End If
        outsidePic(index).Image = If(cPanel(index).Complete, My.Resources.Complete, My.Resources.Incomplete)
    End Sub

    Private Sub SaveFiles()
        SaveType(Trim(cboTypes.Text))
    End Sub

    ''' <summary>
    ''' Asks for a name and saves the type under it. False when cancelled or not saved (unregistered,
    ''' as when the close asks to save, it doesn't ask).
    ''' </summary>
    Private Function SaveAs() As Boolean
        If Not PMRegistered Then Return False
        Dim dlg As New SaveFileDialog With {.DefaultExt = "pty", .Title = "Save PTY File As", .FileName = Trim(cboTypes.Text),
            .Filter = "pty files (*.pty)|*.pty", .InitialDirectory = strTheProjectPath, .OverwritePrompt = False}
        If dlg.ShowDialog() <> DialogResult.OK Then Return False
        Return SaveType(Path.GetFileNameWithoutExtension(TypeFileName(dlg.FileName)))
    End Function

    ''' <summary>
    ''' Saves the type as name: its .pty in the project folder and its .msb in the symbol folder.
    ''' An existing type other than the open one is replaced only when the user agrees; No saves
    ''' it under another name.
    ''' </summary>
    Private Function SaveType(ByVal name As String) As Boolean
        If Not PMRegistered Then Return False
        If name = "" Then Return SaveAs()
        If name.Length > 20 OrElse name.IndexOf(" "c) >= 0 OrElse name.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse name.IndexOf("\"c) >= 0 Then
            MsgBox("Panel Type name must have no space and no longer than 20 characters", MsgBoxStyle.Exclamation, sTitle)
            Return False
        End If
        Dim ptyPath As String = strTheProjectPath & "\" & name & ".pty"
        cmm.ReplaceExistingFile = String.Compare(name & ".pty", FileOpened, True) = 0
        If Not cmm.ReplaceExistingFile AndAlso File.Exists(ptyPath) Then
            If Not cmm.ConfirmFileOverwrite(name, sTitle) Then Return False
            If Not cmm.ReplaceExistingFile Then Return SaveAs()
        End If

        strPanelTypeName = name
        cboTypes.Text = name
        cPanel(0).TypeDescription = txtPanelTypeDescription.Text
        If Not Save_PTY(ptyPath) Then Return False
        Save_MSB(strThe3DSym_Dir & "\" & name & ".msb")
        FileOpened = name & ".pty"
        typeChanged = False
        RefreshTypesList()
        Return True
    End Function

    ''' <summary>
    ''' Lists the .pty files of the project folder.
    ''' </summary>
    Private Sub RefreshTypesList()
        Dim file As String
        With lstTypesList
            .Items.Clear()
            file = Dir(strTheProjectPath & "\" & "*" & ".pty", vbNormal)
            Do While file <> ""
                .Items.Add(file)
                file = Dir()
            Loop
        End With
    End Sub
#End Region

#Region "Symbol file (.msb)"
    ''' <summary>
    ''' A width that has symbols: one of the panel widths.
    ''' </summary>
    Private Function WidthOK(ByVal width As Integer) As Boolean
        Return [Enum].IsDefined(GetType(cCanvasPanel.PanelWidths), width) AndAlso width > 0
    End Function

    ''' <summary>
    ''' The number of components that each 2D and 3D symbol writes: the FT110 base frame, the
    ''' stacked frames, the top cap unless a screen tops the stack, and up to nine tiles a side
    ''' (inside backs of open and window tiles left out). Fills the tile slots that Save_MSB
    ''' walks, lowest tile first.
    ''' </summary>
    Private Function Component2D3D() As Short
        Dim n As Short = 0
        If cPanel(0).Type = cCanvasPanel.PanelTypes.FT110 Then n += 1S
        n += CShort(cPanel(0).StackOnCount)
        If cPanel(0).frameTopCap <> cCanvasPanel.FrameTopCaps.NONE And cPanel(0).frameTopCap <> cCanvasPanel.FrameTopCaps.Continuous Then
            Dim top As cCanvasPanel.PanelTypes = cPanel(cPanel(0).StackOnCount).Type
            If cPanel(0).StackOnCount = 0 OrElse (top <> cCanvasPanel.PanelTypes.FT113 And top <> cCanvasPanel.PanelTypes.FT114) Then n += 1S
        End If
        FindTilesOnSide(PanelLocations.Inside, intTileInside, boolFoundInside)
        FindTilesOnSide(PanelLocations.Outside, intTileOutside, boolFoundOutside)
        For a As Integer = 1 To 9
            If boolFoundInside(a) Then
                Select Case cTile(intTileInside(a)).Type
                    Case CanvasTile.TileTypes.NA, CanvasTile.TileTypes.Lower_Open_BK, CanvasTile.TileTypes.Upper_Open_BK, CanvasTile.TileTypes.Upper_Window_BK, CanvasTile.TileTypes.Upper_Window_Custom_BK
                    Case Else
                        n += 1S
                End Select
            End If
            If boolFoundOutside(a) Then n += 1S
        Next
        Return n
    End Function

    Private Sub FindTilesOnSide(ByVal side As PanelLocations, ByVal slots() As Short, ByVal found() As Boolean)
        Dim tiles As List(Of Integer) = Enumerable.Range(0, 19).Where(Function(t) cTile(t).Placed AndAlso cTile(t).PanelLocation = side).OrderByDescending(Function(t) ScreenBottom(cTile(t))).ToList()
        For a As Integer = 1 To 9
            found(a) = a <= tiles.Count
            slots(a) = CShort(If(found(a), tiles(a - 1), 0))
        Next
    End Sub

    Private Function ScreenBottom(ByVal c As Control) As Integer
        Return c.Parent.PointToScreen(New Point(0, c.Bottom)).Y
    End Function

    ''' <summary>
    ''' The symbol of a part at a width: the part number with its width filled in, and "-3" for
    ''' the 3D symbol, as the block names are.
    ''' </summary>
    Private Function symbolName2D3D(ByVal width As Integer, ByVal partNumber As String, Optional ByVal suffix As String = "") As String
        Return FindPartNumber_Full(partNumber, CStr(width)) & If(suffix = "", "", "-" & suffix)
    End Function

    ''' <summary>
    ''' Screens and windows show in plan as a glass line of the frame width.
    ''' </summary>
    Private Function symbolNameGlassStack2D(ByVal panelType As cCanvasPanel.PanelTypes, ByVal width As String) As String
        Return panelType.ToString & "." & width & "G"
    End Function

    ''' <summary>
    ''' The 3D glass stack: the top frame's height, the width and the number of stacked frames.
    ''' </summary>
    Private Function symbolNameGlassStack3D(ByVal height As String, ByVal width As String, ByVal stackCount As Integer) As String
        Return "GS." & height & width & "." & stackCount & "-3"
    End Function

    Private Sub WriteSymbol_2D(ByVal component As Integer, ByVal symbol As Integer, ByVal width As Integer, ByVal description As String, ByVal name As String, ByVal layer As String, ByVal insertionPoint As String, ByVal rotation As String)
        WriteSymbol(component, symbol, description, name, layer, insertionPoint, rotation)
    End Sub

    Private Sub WriteSymbol_3D(ByVal component As Integer, ByVal symbol As Integer, ByVal width As Integer, ByVal description As String, ByVal rotation As Integer, ByVal insertionPoint As String, ByVal name As String, ByVal layer As String)
        WriteSymbol(component, symbol, description, name, layer, insertionPoint, CStr(rotation))
    End Sub

    ''' <summary>
    ''' A 3D point in the middle of the width: "x,y,z".
    ''' </summary>
    Private Function InsertionPoint_3D(ByVal width As Integer, ByVal y As String, ByVal z As String) As String
        Return CStr(width / 2) & "," & y & "," & z
    End Function

    ''' <summary>
    ''' Inches from the floor (the bottom of the raceway) to the bottom of tile index; the design
    ''' draws 2 pixels an inch.
    ''' </summary>
    Private Function InsertionPoint_3D_Z(ByVal index As Integer) As Double
        Return (ScreenBottom(OutsidePanel_raceway) - ScreenBottom(cTile(index))) / 2
    End Function

    ''' <summary>
    ''' The layer name of a tile's colour: its label in the colour legend, else its type.
    ''' </summary>
    Private Function FindTileColorLabel(ByVal tileColor As Color, ByVal index As Integer) As String
        For c As Integer = 1 To 10
            If ColorColor(c).ToArgb = tileColor.ToArgb Then Return ColorText(c)
        Next
        Return ConvertTileType_TT_STR(cTile(index).Type)
    End Function

    ''' <summary>
    ''' Attribute c (1 to 11) of a 2D symbol at a width: tag (AT), prompt (IP), value (AP) and
    ''' justification (LC). Attribute 3, the type name, is the one shown.
    ''' </summary>
    Private Sub FindAttribute(ByVal c As Short, ByRef AT As String, ByRef IP As String, ByRef AP As String, ByRef LC As String, ByVal width As Integer)
        Dim w As String = CStr(width)
        Dim stack As New List(Of String), tiles As New List(Of String)
        For a As Integer = 1 To cPanel(0).StackOnCount
            stack.Add(FindPartNumber_Full(cPanel(a).PartNumber, w))
        Next
        For t As Integer = 0 To 18
            If cTile(t).Placed AndAlso cTile(t).PartNumber <> "" Then tiles.Add(FindPartNumber_Full(cTile(t).PartNumber, w))
        Next
        Dim tags() As String = {"CATALOG", "BLOCK", "TYPE", "DESCRIPTION", "WIDTH", "HEIGHT", "FRAME", "STACK", "TOPCAP", "TILES", "COLORS"}
        Dim prompts() As String = {"Catalog", "Symbol", "Panel Type", "Description", "Width", "Height", "Base Frame", "Stacking Frames", "Top Cap", "Tiles", "Fabric Colors"}
        Dim values() As String = {CatalogCode, w & strPanelTypeName, strPanelTypeName, cPanel(0).TypeDescription, w, cPanel(0).pHeightTotalSTR,
            FindPartNumber_Full(cPanel(0).PartNumber, w), String.Join(" ", stack), FindPartNumber_Full(cPanel(0).TopTrimPartNumber, w), String.Join(" ", tiles), FabricColorLegend()}
        AT = tags(c - 1)
        IP = prompts(c - 1)
        AP = values(c - 1)
        LC = If(c = 3, "MC", "ML")
    End Sub

    ''' <summary>
    ''' Where attribute c's text goes (x, y, z): the shown one in the middle of the symbol, the
    ''' hidden ones one a line behind it.
    ''' </summary>
    Private Sub TextPlacementLocation(ByVal c As Short, ByVal width As Integer, ByVal depth As Double, ByRef TJ As Short, ByRef IF_ As Double, ByRef VI As Short)
        TJ = CShort(width \ 2)
        IF_ = If(c = 3, depth / 2, depth + c)
        VI = 0
    End Sub
#End Region

#Region "Type name and description"
    Private Sub cboTypes_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cboTypes.KeyDown
        ' A type name is a file name: no spaces, at most 20 characters (the box's MaxLength).
        If e.KeyCode = Keys.Space Then e.SuppressKeyPress = True
        If e.KeyCode = Keys.Space Or cboTypes.Text.Length >= 20 Then Status_Text_Icon("Panel Type name must have no space and no longer than 20 characters", Nothing)
    End Sub

    Private Sub cboTypes_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles cboTypes.MouseMove
        If cboTypes.Text.Length < 20 Then Status_Text_Icon("Click the combo box to change panel type name.", Nothing)
    End Sub

    Private Sub txtPanelTypeDescription_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtPanelTypeDescription.Leave
        If cPanel(0).TypeDescription <> txtPanelTypeDescription.Text Then
            cPanel(0).TypeDescription = txtPanelTypeDescription.Text
            typeChanged = True
        End If
    End Sub

    Private Sub txtPanelTypeDescription_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtPanelTypeDescription.MouseMove
        SetToolTips(txtPanelTypeDescription, txtPanelTypeDescription.Text, "Panel type description", ToolTipIcon.None)
    End Sub
#End Region

End Class
