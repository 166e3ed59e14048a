Imports PBComm.cSifDataStructure

''' <summary>
''' The panel type files (.pty): Load_PTY reads back what Save_PTY (frmPanelBuilder.5.vb) writes,
''' key for key; Save, Save As and the type list's jobs.
''' </summary>
Partial Public Class frmPanelBuilder

    ''' <summary>
    ''' Opens a panel type: clears the panel, places the saved frame, its add-ons and tiles with
    ''' their options and colours, and takes the file's colour table. False when the file is not
    ''' there (the INI names the last type even when it was never saved).
    ''' The heights in [Panels] follow from the frames; of [PanelBuilder Info] only the description
    ''' is the type's, the rest tells which program wrote the file, and the type's name is the file's.
    ''' </summary>
    Private Function Load_PTY(ByVal ptyFilePath As String) As Boolean
        If Not IO.File.Exists(ptyFilePath) Then Return False
        Dim r = Function(section As String, key As String) _comm.INI_Read(section, key, ptyFilePath, "")
        Dim num = Function(section As String, key As String) _comm.ConvertStrToInt(r(section, key))
        Dim pan, g As Integer

        Me.Cursor = Cursors.WaitCursor
        ClearFrame()

        For pan = 1 To 10
            ColorColor(pan) = ColorTranslator.FromOle(num("Color", "Color_" & pan & "_Color"))
            ColorText(pan) = r("Color", "Color_" & pan & "_Text")
        Next

        strsifTag3 = r("Panels", "strsifTag3")
        For pan = 0 To 2
            Dim k As String = pan & "_p"
            If r("Panels", pan & "_Visible") <> "True" Then Continue For
            Dim pType = ConvertPanelType_STR_PT(num("Panels", k & "Type"))
            Dim pHeight = ConvertPanelHeight_STR_PH(r("Panels", pan & "_pHeightSTR"))
            ' The base frame starts afresh as a placed one does; an add-on takes its slot the way
            ' the stacking frame's click gives it one.
            If pan = 0 Then cPanel(0) = New cMIREBEXPanel Else cPanel(0).Stacking_Add(pHeight, pType)
            With cPanel(pan)
                .Index = pan
                .Type = pType
                .pHeight = pHeight
                If cPanel(0).Type = cMIREBEXPanel.PanelTypes.E1119 Then
                    .DoorSwingRight = r("Panels", k & "DoorSwing") = "R"
                    .DoorLock = CType([Enum].Parse(GetType(cMIREBEXPanel.DoorLeverLock), r("Panels", k & "DoorLock")), cMIREBEXPanel.DoorLeverLock)
                    ' Save_PTY writes the bevel under "DoorLevel".
                    .DoorBevel = CType([Enum].Parse(GetType(cMIREBEXPanel.DoorLeverBevel), r("Panels", k & "DoorLevel")), cMIREBEXPanel.DoorLeverBevel)
                ElseIf cPanel(0).Type = cMIREBEXPanel.PanelTypes.E1118 Then
                    .SlidingDoorMaterial = CType(num("Panels", k & "SlidingDoorMaterial"), cMIREBEXPanel.SlidingDoorMaterials)
                End If
                .DrawRod = r("Panels", k & "drawRod") = "True"
                .Monorail = r("Panels", k & "Monorail") = "True"
                .BareFramePowerOption = CType(num("Panels", k & "BareFramePowerOption"), cMIREBEXPanel.BareFramePowerOptions)
                .E1311PowerSection = CType(num("Panels", k & "E1311PowerSection"), cMIREBEXPanel.BareFramePowerE1311Sections)
                .E1354PowerSection = CType(num("Panels", k & "E1354PowerSection"), cMIREBEXPanel.BareFramePowerE1354Sections)
                .SideCover = CType(num("Panels", k & "BareFrameSideCover"), cMIREBEXPanel.SideCovers)
                .SidecoverReceptacle = CType(num("Panels", k & "SidecoverReceptacle"), cMIREBEXPanel.SideCoverReceptacles)
                .isBareFrame = r("Panels", k & "isBareFrame") = "True"
                .FramePowerOption = CType(num("Panels", k & "framePowerOption"), cMIREBEXPanel.FramePowerOptions)
            End With
            If pan = 0 Then
                cPanel(0).TopCap = r("Panels", "Top Cap")
                cPanel(0).FrameTopCapMaterial = CType(num("Panels", "Top Cap Type"), cMIREBEXPanel.FrameTopCapMaterials)
                SetBaseFrameInfo(pType)
            Else
                Addon_Added(pan)
            End If
            ' The options come after the frame is drawn, so nothing the drawing resets is lost.
            With cPanel(pan)
                .Complete = r("Panels", k & "Complete") = "True"
                .FrameON_Counter = num("Panels", k & "ONCounter")
                .GTable_Counter = num("Panels", k & "GtableCounter")
                .FrameON_Level = ReadLevels(.GTable_Counter, Function(i) num("Panels", pan & "_" & i & "_pONGtableCounter"))
                .sifData = ReadSifData(Function(key) r("Panels", key), pan & "_", pan & "_", "p", .FrameON_Level)
                .FrameOptions = Joined(.sifData.ONs, .FrameON_Level)
                .FrameOptionDescriptions = Joined(.sifData.ODs, .FrameON_Level)
                outsidePic(pan).Image = If(.Complete, My.Resources.Complete, My.Resources.Incomplete)
            End With
        Next

        AssignPanelPartnumber(0, True)
        With cPanel(0)
            If .Visible AndAlso .TopCap <> "N" Then
                .TopTrimOptionComplete = r("Panels", "0_trON_Complete") = "True"
                .TopTrimON_Counter = num("Panels", "0_0_trON_Counter")
                .TopTrim_Gtable_Counter = num("Panels", "0_trGtable_Counter")
                .TopTrimON_Level = ReadLevels(.TopTrim_Gtable_Counter, Function(i) num("Panels", "0_" & i & "_trON_G_Counter"))
                ' Save_PTY writes the top trim's data under its loop counter: 0 with no option
                ' tables, else the table count plus one.
                g = If(.TopTrim_Gtable_Counter > 0, .TopTrim_Gtable_Counter + 1, 0)
                .TopTrimOption = ReadSifData(Function(key) r("Panels", key), "0_" & g & "_", "0_", "tr", .TopTrimON_Level)
                .TopTrimOptions = Joined(.TopTrimOption.ONs, .TopTrimON_Level)
                .TopTrimOptiondescriptions = Joined(.TopTrimOption.ODs, .TopTrimON_Level)
                picTopTrimOption.Image = If(.TopTrimOptionComplete, My.Resources.Complete, My.Resources.Incomplete)
            End If
        End With

        For pan = 0 To 27
            Dim k As String = "Tile_" & pan & "_"
            If r("Tiles", k & "tPlaced") <> "True" Then Continue For
            With cTile(pan)
                .Index = CShort(num("Tiles", k & "tIndex"))
                .Enabled = r("Tiles", k & "tEnabled") = "True"
                ' The material is set before the type, whose setter colours the tile by it.
                .SurfaceMaterial = CType(num("Tiles", k & "tSurfaceMaterial"), TelleRio.TileSurfaceMaterial)
                .tHeight = ConvertTileHeight_STR_TH(r("Tiles", k & "tHeightSTR"))
                .Type = ConvertTileType_Num_TT(num("Tiles", k & "tType"))
                .Place_Type = .Type
                .Position = CType(num("Tiles", k & "tPosition"), TelleRio.TilePositions)
                .Insert = CType(num("Tiles", k & "tInsert"), TelleRio.PerforInsert)
                .Marktray = CType(num("Tiles", k & "tMarktray"), TelleRio.TileMarkerTray)
                .ButtonColor = ColorTranslator.FromOle(num("Tiles", k & "tColor"))
                .ACADColor = r("Tiles", k & "tColor_ACAD")
                .StackOnLevel = CShort(num("Tiles", k & "tStackOnLevel"))
                .Level = CShort(num("Tiles", k & "tLevel"))
                SnapTileIntoPlace(pan, ConvertLocation_STR_PL(r("Tiles", k & "tLocationSTR")))
                .TileON_Counter = num("Tiles", k & "tONCounter")
                .GTable_Counter = num("Tiles", k & "tGtableCounter")
                .TileON_Level = ReadLevels(.GTable_Counter, Function(i) num("Tiles", k & i & "_tONGtableCounter"))
                .sifData = ReadSifData(Function(key) r("Tiles", key), k, k, "t", .TileON_Level)
                .TileOptions = Joined(.sifData.ONs, .TileON_Level)
                .TileOptionDescriptions = Joined(.sifData.ODs, .TileON_Level)
                .Complete = r("Tiles", k & "tComplete") = "True"
                .Visible = True
            End With
            AssignTilePartnumber(pan)
            AssignTileImage(pan)
        Next

        cboTypes.Text = BareName(ptyFilePath).Substring(0, BareName(ptyFilePath).Length - 4)
        txtPanelTypeDescription.Text = r("PanelBuilder Info", "Panel Type Description")
        FileOpened = BareName(ptyFilePath)
        typeChanged = False
        pnlDesign.Refresh()
        Me.Cursor = Cursors.Default
        Return True
    End Function

    ''' <summary>The option counts of tables 1 to count (slot 0 unused); Nothing with no tables.</summary>
    Private Function ReadLevels(ByVal count As Integer, ByVal level As Func(Of Integer, Integer)) As Integer()
        If count <= 0 Then Return Nothing
        Dim levels(count) As Integer
        For i As Integer = 1 To count
            levels(i) = level(i)
        Next
        Return levels
    End Function

    ''' <summary>
    ''' One part's catalog data as Save_PTY writes it: head &amp; tag &amp; "PD".."VO", then per
    ''' table g and option m the keys body &amp; g_m_ &amp; tag &amp; "ON", "OD", "OG", "OL".
    ''' </summary>
    Private Function ReadSifData(ByVal read As Func(Of String, String), ByVal head As String, ByVal body As String,
                                 ByVal tag As String, ByVal levels() As Integer) As SifData
        Dim d As New SifData
        d.PD = read(head & tag & "PD")
        d.PL = read(head & tag & "PL")
        d.WT = read(head & tag & "WT")
        d.PZ = read(head & tag & "PZ")
        d.IM = read(head & tag & "IM")
        d.CG = read(head & tag & "CG")
        d.VO = read(head & tag & "VO")
        If levels Is Nothing Then Return d
        Dim most As Integer = levels.Max()
        ReDim d.ONs(levels.Length - 1, most), d.ODs(levels.Length - 1, most), d.OGs(levels.Length - 1, most), d.OLs(levels.Length - 1, most)
        For g As Integer = 1 To levels.Length - 1
            For m As Integer = 1 To levels(g)
                Dim k As String = body & g & "_" & m & "_" & tag
                d.ONs(g, m) = read(k & "ON")
                d.ODs(g, m) = read(k & "OD")
                d.OGs(g, m) = read(k & "OG")
                d.OLs(g, m) = read(k & "OL")
            Next
        Next
        Return d
    End Function

    ''' <summary>
    ''' The options string the catalog reply gives (and Catalog View hands back): the values of
    ''' tables 1 to count, each followed by a space.
    ''' </summary>
    Private Shared Function Joined(ByVal values(,) As String, ByVal levels() As Integer) As String
        Dim s As String = ""
        If levels Is Nothing Then Return s
        For g As Integer = 1 To levels.Length - 1
            For m As Integer = 1 To levels(g)
                s &= values(g, m) & " "
            Next
        Next
        Return s
    End Function

    ''' <summary>The file name of a path written with either slash ("C:\P\46A.pty" gives "46A.pty").</summary>
    Private Shared Function BareName(ByVal path As String) As String
        Return path.Substring(path.LastIndexOfAny({"\"c, "/"c}) + 1)
    End Function

    ''' <summary>True when fileName (bare or with its path) is the type that is open on the panel.</summary>
    Private Function IsFileOpened(ByVal fileName As String) As Boolean
        Return FileOpened <> "" AndAlso String.Equals(BareName(fileName), FileOpened, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Saves the type under the name in the type box, or through Save As when there is none. The
    ''' open type is saved over; Save_PTY asks before replacing any other type.
    ''' </summary>
    Private Sub SaveFiles()
        ' Saving needs registration, also when the close prompt or Enter asks for it.
        If Not PMRegistered Then Exit Sub
        If cboTypes.Text = "" Then
            SaveAs()
            Exit Sub
        End If
        strPanelTypeName = cboTypes.Text
        _comm.ReplaceExistingFile = IsFileOpened(strPanelTypeName & ".pty")
        If Save_PTY(strTheProjectPath & "\" & strPanelTypeName & ".pty") Then TypeSaved()
    End Sub

    ''' <summary>Asks for a file name and saves the type under it; False when cancelled or not saved.</summary>
    Private Function SaveAs() As Boolean
        If Not PMRegistered Then Return False
        Using dlg As New SaveFileDialog
            dlg.DefaultExt = "pty"
            dlg.Title = "Save PTY File As"
            dlg.Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
            dlg.InitialDirectory = strTheProjectPath
            dlg.FileName = cboTypes.Text
            TopMost = False
            Dim answer As DialogResult = dlg.ShowDialog()
            TopMost = boolAlwaysOnTop
            If answer <> Windows.Forms.DialogResult.OK Then Return False
            cboTypes.Text = IO.Path.GetFileNameWithoutExtension(BareName(dlg.FileName))
            ' The dialog has asked before replacing a file.
            _comm.ReplaceExistingFile = IO.File.Exists(dlg.FileName)
            If Not Save_PTY(dlg.FileName) Then Return False
        End Using
        TypeSaved()
        Return True
    End Function

    ''' <summary>After a save the type is the open one, unchanged, and listed.</summary>
    Private Sub TypeSaved()
        FileOpened = strPanelTypeName & ".pty"
        typeChanged = False
        RefreshTypesList()
        lstTypesList.SelectedItem = FileOpened
    End Sub

    ''' <summary>Lists the project folder's panel types again, as Load lists them.</summary>
    Private Sub RefreshTypesList()
        Dim file As String = Dir(strTheProjectPath & "\" & "*" & ".pty", vbNormal)
        lstTypesList.Items.Clear()
        Do While file <> ""
            lstTypesList.Items.Add(file)
            file = Dir()
        Loop
    End Sub

    ''' <summary>Deletes the selected types' files; the panel is cleared when the open type is among them.</summary>
    Private Sub DeleteSelectedTypes()
        Dim openOneSelected As Boolean = lstTypesList.SelectedItems.Contains(strPanelTypeName & ".pty")
        If _comm.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir, ".pty") AndAlso openOneSelected Then
            ClearFrame()
        End If
    End Sub

End Class
