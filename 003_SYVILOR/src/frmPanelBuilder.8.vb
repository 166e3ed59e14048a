' Handles the panel builder form's menu and toolbar commands, mouse events on the design panel,
' the drawing of height dimensions, option tooltips, and the placing of tiles on a panel. Toolbar
' clicks are routed by each item's Tag string to Menu_Click or to save, print and catalog
' routines. Menu_Click flips form-level Boolean flags and then calls the routine that applies each
' one. Tile mouse events pass the tile's Index to TileMouseDown, TileMouseMove and TileMouseUp,
' and they share the Dragging flag and intcurrentTile. The Paint handler and FindTileOnTopOfFrame
' both read the shared Outsidepanel and cPanel arrays, using the same index for the same panel.
Imports PBComm.cComm
Imports C1.Win.C1Command
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'declare form level variable so they could be read from AddTile Object
    'end declare

    '*** holds positoin for duplicate Panels

#Region "Menu Option"
    ''' <summary>
    ''' Dispatches on a command name; a name with no matching Case does nothing. Each toggle flips
    ''' its flag before calling the apply routine, so that routine reads the new value.
    ''' </summary>
    Private Sub Menu_Click(ByVal mnuName As String)
        Select Case mnuName
            Case "Open"
                Dim OpenFile As New System.Windows.Forms.OpenFileDialog()
                With OpenFile
                    .DefaultExt = "pty"
                    .Title = "Open PTY File"
                    .FileName = ""
                    .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                    .InitialDirectory = strTheProjectPath
                    ' If change the directory, need to use msinitiaidirectory 
                    'to set back to defaults ("\project\customers") when save
                    If .ShowDialog = DialogResult.OK Then
                        Dim intIndex As Integer
                        Dim intIndex2 As Integer
                        ' InStrRev with CompareMethod.Text finds the last ".pty" without regard to
                        ' case; if the name has none it returns 0 and nothing is opened.
                        intIndex = InStrRev(.FileName, ".pty", -1, CompareMethod.Text)
                        If intIndex <= 0 Then Exit Sub
                        ' If IsFileOpened reports the file as already open, the open stops here.
                        If IsFileOpened(.FileName) = True Then Exit Sub
                        Dim inFile As System.IO.Stream
                        ' The stream only shows that the file can be opened; Load_PTY reads the
                        ' file by name, and the stream is closed afterwards whether or not the
                        ' load succeeded.
                        inFile = .OpenFile
                        If Not inFile Is Nothing Then
                            If Load_PTY(.FileName) = True Then
                                intIndex2 = InStrRev(.FileName, "\")
                                ' The name shown is the text after the last backslash, minus the
                                ' 4-character extension. For "C:\p\AB12.pty" (13 chars), InStrRev
                                ' gives 5, so the 0-based start 5 is 'A' and the length is
                                ' 13-5-4=4, giving "AB12".
                                If intIndex2 > 0 Then cboTypes.Text = .FileName.ToCharArray(intIndex2, .FileName.Length - intIndex2 - 4)
                                picturepaneltype()
                            Else
                                ' A failed load resets the list selection to the first entry.
                                SelectedListIndex = 0
                            End If
                            inFile.Close()
                        End If
                    End If

                End With
            Case "PN" 'View Panel number on Tile
                boolViewPartNumber = Not boolViewPartNumber
                ViewPN()

            Case "Graph" 'View Image on Tile, person likes graph image, some like PN
                boolViewImgOnTile = Not boolViewImgOnTile
                ViewImg()

            Case "New" 'Start a new panel ty

                ClearFrame()
            Case "OnTop" 'Keep Panel Builder always on top of other application
                boolAlwaysOnTop = Not boolAlwaysOnTop
                AllWaysOnTop()
            Case "StatusBar"
                boolViewStatusBar = Not boolViewStatusBar
                ViewStatusbar()
            Case "Help"
                Dim strC As String = My.Application.Info.Copyright
                Dim Aboutbitmap As cLORDEMEX
                Aboutbitmap = New cLORDEMEX
                cmm.ShowSplash(True, Aboutbitmap.PanelBuilderBitmap, "Version: " & pbCADVersion, strC)
        End Select
    End Sub
#End Region

#Region "Toolbar Option"
    ''' <summary>
    ''' Routes each toolbar item by its Tag text, mostly to Menu_Click. On Error Resume Next means
    ''' an error in any branch is swallowed and execution goes on with the next statement.
    ''' </summary>
    Private Sub MnuToolBar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MnuToolBar.ItemClicked
        On Error Resume Next
        Select Case e.ClickedItem.Tag.ToString
            Case "New"
                Call Menu_Click("New")
            Case "Open"
                'Save all files, then open the panel prop table or save it
                Call Menu_Click("Open")
            Case "Save"
                'Save all files, then save the panel prop table or save it
                SaveFiles()
            Case "SaveAs"
                Call SaveAs()
                Exit Sub
            Case "Print"
                Call DoPrint()
            Case "Preview"

                DoPrintPreview()

            Case "PN"
                Call Menu_Click("PN")

            Case "Graph"
                Call Menu_Click("Graph")

            Case "OnTop"
                Call Menu_Click("OnTop")

            Case "Status"
                Call Menu_Click("StatusBar")

            Case "Help"
                Call Menu_Click("Help")
            Case "Tip"
                boolViewTips = Not boolViewTips
                ShowTips()
            Case "Exit"
                Close()
            Case "Catalog"
                ' Catalog view follows the button's checked state and is saved to user settings,
                ' so it is kept between runs.
                btCatalogView.Checked = Not btCatalogView.Checked
                boolCatalogView = btCatalogView.Checked
                With My.Settings
                    .CatalogView = boolCatalogView
                    .Save()
                End With
        End Select
    End Sub


#End Region

#Region "Design Panel Option"
#Region "pnlDesign"
    ''' <summary>
    ''' Clears the tooltip when the pointer leaves the design panel or any of the four outside
    ''' pictures.
    ''' </summary>
    Private Sub Panel_MouseLeave(sender As Object, e As EventArgs) Handles pnlDesign.MouseLeave, outsidePic_0.MouseLeave, outsidePic_1.MouseLeave, outsidePic_2.MouseLeave, outsidePic_3.MouseLeave
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub
    Private Sub pnlDesign_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlDesign.MouseDown
        ' The panel context menu is attached only while the first or second outside panel is
        ' visible. It is not detached here, so once set it stays on pnlDesign.
        If (Outsidepanel(0).Visible = True Or Outsidepanel(1).Visible = True) Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
                pnlDesign.ContextMenuStrip = Me.mnuPopupPanel
            End If
        End If
    End Sub

    Private Sub pnlDesign_MouseLeave(sender As Object, e As EventArgs) Handles pnlDesign.MouseLeave, InsidePanel_raceway.MouseLeave, OutsidePanel_raceway.MouseLeave
        Me.Cursor = Cursors.Default
        Status_Text_Icon("", Nothing)
    End Sub

    Private Sub pnlDesign_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlDesign.MouseMove, InsidePanel_raceway.MouseMove, OutsidePanel_raceway.MouseMove
        ' Moving over the design panel or either raceway resets the selected panel to index 0.
        selectedPanelIndex = 0
        Status_Text_Icon("Right click for Options", Nothing)
    End Sub

    ''' <summary>
    ''' Draws the dimension marks in the left margin. A dashed 110'' limit line is drawn unless
    ''' print preview is on. When the first outside panel is visible it adds a split height arrow,
    ''' top and bottom ticks, labels for each height section, and links to any stacked panels. Any
    ''' exception is swallowed, so a failed paint just leaves the marks out.
    ''' </summary>
    Private Sub pnlDesign_Paint(sender As Object, e As PaintEventArgs) Handles pnlDesign.Paint
        'pnlDesingn is the design panel contains the Prior to release 1.3.8 raceway
        Try
            ' One pen is used for all the lines; its start and end caps are switched between
            ' segments to place the arrowheads.
            Dim pn As New Pen(System.Drawing.Color.DarkBlue, 1) '1/16 at 200% of drawing
            Dim b As Brush = Brushes.DarkBlue

            With e.Graphics
                Dim message As String
                Dim mx As Integer = 5
                Dim my As Integer = 20
                Dim ft As New Font("Arial", 6.75)
                Dim panelRight As Integer = 39
                Dim panelLeft As Integer = 5
                ' Within this method this local 86 is used for the dashed line;
                ' FindTileOnTopOfFrame uses its own panelTop.
                Dim panelTop As Integer = 86
                If PrintPreview = False Then
                    Dim pnMaxHeight As New Pen(System.Drawing.Color.DeepSkyBlue, 1)
                    pnMaxHeight.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
                    .DrawLine(pnMaxHeight, 0, panelTop, pnlDesign.Width, panelTop)
                    .DrawString("Max Height 110 ''", ft, System.Drawing.Brushes.DeepSkyBlue, 5, 70)
                End If
                If Outsidepanel(0).Visible = True Then
                    Dim pnlRB As Integer = InsidePanel_raceway.Height
                    Dim pnlHd As Integer = 18
                    Dim aa, ee As Integer
                    Dim arrow1 As System.Drawing.Drawing2D.LineCap = System.Drawing.Drawing2D.LineCap.ArrowAnchor
                    Dim arrow2 As System.Drawing.Drawing2D.LineCap = System.Drawing.Drawing2D.LineCap.NoAnchor
                    ' pnlType.Top is added to turn the panel's Top into design-panel coordinates.
                    aa = Outsidepanel(0).Top + pnlType.Top
                    message = ConvertPanelHeight_PH_STR(cPanel(0).pHeight) & "''"
                    ' For types other than FT118 the bottom mark ee takes in the raceway height.
                    ' With aa=30, Height=100 and raceway 10, ee=139; for FT118, ee=129.
                    If cPanel(0).Type <> cCanvasPanel.PanelTypes.FT118 Then
                        ee = aa + Outsidepanel(0).Height + pnlRB - 1
                    Else
                        ee = aa + Outsidepanel(0).Height - 1
                    End If
                    pn.StartCap = arrow1
                    ' The vertical arrow is drawn in two halves that leave a 10-pixel gap for the
                    ' height label. With Height 100, the upper half runs from aa to aa+45 with its
                    ' head at the top, and the lower half runs from aa+55 to ee with its head at
                    ' the bottom.
                    .DrawLine(pn, panelLeft, aa, panelLeft, aa + CInt(Outsidepanel(0).Height / 2 - 5))
                    .DrawString(message, ft, b, 1, aa + CInt(Outsidepanel(0).Height / 2 - 5))

                    pn.StartCap = arrow2
                    pn.EndCap = arrow1
                    .DrawLine(pn, panelLeft, aa + CInt(Outsidepanel(0).Height / 2 + 5), panelLeft, ee)

                    pn.StartCap = arrow2
                    pn.EndCap = arrow2
                    .DrawLine(pn, panelLeft, aa, panelRight, aa)
                    .DrawLine(pn, panelLeft, ee, panelRight, ee) ' the bottom of the panel 

                    message = "5''"
                    ' Raceway marking: a tick at ee-pnlRB marks the raceway top, and the fixed
                    ' "5''" label sits 8 pixels above the bottom.
                    If cPanel(0).Type <> cCanvasPanel.PanelTypes.FT118 Then
                        .DrawLine(pn, pnlHd, ee - pnlRB, panelRight, ee - pnlRB)
                        .DrawString(message, ft, b, my, ee - 8)

                        ' Each panel height has a fixed list of section labels placed at fixed
                        ' pixel offsets from aa. For PH_42 they are "7''" at aa+5, "11''" at aa+19
                        ' and "19''" at aa+41. Any other height gets no section labels.
                        If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_35 Then
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + mx)
                            message = "19''"
                            .DrawString(message, ft, b, my, aa + 22 + mx)
                        ElseIf cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_42 Then
                            message = "7''"
                            .DrawString(message, ft, b, my, aa + mx)
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + 14 + mx)
                            message = "19''"
                            .DrawString(message, ft, b, my, aa + 36 + mx)
                        ElseIf cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_46 Then
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + mx)
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + 22 + mx)
                            message = "19''"
                            .DrawString(message, ft, b, my, aa + 44 + mx)
                        ElseIf cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_53 Then
                            message = "7''"
                            .DrawString(message, ft, b, my, aa + mx)
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + 14 + mx)
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + 36 + mx)
                            message = "19''"
                            .DrawString(message, ft, b, my, aa + 60 + mx)
                        ElseIf cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_57 Then
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + mx)
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + 22 + mx)
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + 44 + mx)
                            message = "19''"
                            .DrawString(message, ft, b, my, aa + 66 + mx)
                        ElseIf cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_68 Then
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + mx)
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + 22 + mx)
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + 44 + mx)
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + 66 + mx)
                            message = "19''"
                            .DrawString(message, ft, b, my, aa + 92 + mx)
                        ElseIf cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_79 Then
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + mx)
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + 22 + mx)
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + 44 + mx)
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + 66 + mx)
                            message = "11''"
                            .DrawString(message, ft, b, my, aa + 92 + mx)
                            message = "19''"
                            .DrawString(message, ft, b, my, aa + 114 + mx)
                        End If
                    End If

                    Dim eenen As Integer

                    ' Stacked panels 1 to 3 that are visible each get a tick at their top and
                    ' their height label. A vertical line at x=pnlHd joins each of their tops to
                    ' the first panel's top aa.
                    For i = 1 To 3
                        If Outsidepanel(i).Visible = True Then
                            eenen = Outsidepanel(i).Top + pnlType.Top
                            message = ConvertPanelHeight_PH_STR(cPanel(i).pHeight) & "''"
                            .DrawLine(pn, pnlHd, eenen, panelRight, eenen)
                            .DrawString(message, ft, b, my, eenen + mx)
                            .DrawLine(pn, pnlHd, eenen, pnlHd, aa)
                        End If
                    Next

                End If
                pn.Dispose()
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the option tooltip text: the description (PD), two blank lines, a header from
    ''' OptionsOnToolTip, a dashed rule, then one line for each option name and description over
    ''' groups g and levels i, both counted from 1. isTopTrim picks the top-trim data over sifData.
    ''' If groups exist but the ON counter is 0 the result is ""; with no groups only the header
    ''' remains. The text is set as the sender's tooltip and is also returned.
    ''' </summary>
    Private Function ShowPanelColorOption(index As Integer, sender As Object, Optional Title As String = "", Optional isTopTrim As Boolean = False) As String
        Dim strOptionPt As String
        Dim i As Integer
        Dim g As Integer
        Dim str0 As String = cmm.OptionsOnToolTip(1, "Option", "Description")
        str0 = str0 & "-----------------------------------------------------"
        ' With Resume Next, a bad index or missing data just leaves out the lines that failed.
        On Error Resume Next
        Dim cOutsidePanel As cCanvasPanel = cPanel(index)

        With cOutsidePanel
            If isTopTrim = True Then
                strOptionPt = .TopTrimOption.PD & vbCr & vbCr
                strOptionPt = strOptionPt & str0 & vbCr

                If .TopTrim_Gtable_Counter > 0 Then
                    If .TopTrimON_Counter > 0 Then

                        For g = 1 To .TopTrim_Gtable_Counter
                            For i = 1 To .TopTrimON_Level(g)
                                strOptionPt = strOptionPt & cmm.OptionsOnToolTip(.TopTrimON_Counter, .TopTrimOption.ONs(g, i), .TopTrimOption.ODs(g, i))

                            Next
                        Next
                    Else
                        strOptionPt = ""
                    End If
                End If
            Else
                strOptionPt = .sifData.PD & vbCr & vbCr
                strOptionPt = strOptionPt & str0 & vbCr

                If .GTable_Counter > 0 Then
                    If .FrameON_Counter > 0 Then

                        For g = 1 To .GTable_Counter
                            For i = 1 To .FrameON_Level(g)
                                strOptionPt = strOptionPt & cmm.OptionsOnToolTip(.FrameON_Counter, .sifData.ONs(g, i), .sifData.ODs(g, i))

                            Next
                        Next
                    Else
                        strOptionPt = ""
                    End If
                End If
            End If
        End With
        SetToolTips(CType(sender, Control), strOptionPt, Title, ToolTipIcon.Info)
        Status_Text_Icon("Right click for Options", Nothing)
        Return strOptionPt
    End Function

#End Region

#Region "Status Bar"
    Private Sub picStatusBarColor_MouseMove(sender As Object, e As MouseEventArgs) Handles picStatusBarColor.MouseMove
        ' The tooltip is attached to the StatusBar control, not to the picture that raised the
        ' event.
        SetToolTips(StatusBar, "Default Fabric Color", "", ToolTipIcon.None)
    End Sub
#End Region


#Region "Panel Top Trim"
    Private Sub lblTopTrim_MouseDown(sender As Object, e As MouseEventArgs) Handles picTopTrimOption.MouseDown, lblTopcap.MouseDown

        ' TopcapOption is set before ShowPanelOption and UpdateToptrimProperty run, so they see
        ' top-trim mode. A left click clears it afterwards. A right click leaves it True and
        ' attaches the panel menu to both top-trim controls.
        TopcapOption = True
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ShowPanelOption(True, TopcapOption, False)
            Call UpdateToptrimProperty()
            TopcapOption = False
        Else
            lblTopcap.ContextMenuStrip = Me.mnuPopupPanel
            picTopTrimOption.ContextMenuStrip = Me.mnuPopupPanel
        End If
    End Sub
    Private Sub outsidePic_0_MouseDown(sender As Object, e As MouseEventArgs) Handles outsidePic_0.MouseDown, lblPanelOut0.MouseDown
        ' Clears the flag that a right click on the top-trim controls leaves set.
        TopcapOption = False
    End Sub
    Private Sub lblTopTrim_MouseLeave(sender As Object, e As EventArgs) Handles picTopTrimOption.MouseLeave, lblTopcap.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub

    Private Sub lblTopTrim_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTopcap.MouseMove

    End Sub

#End Region
#End Region

#Region "Menu Popup "

#Region "mnuPopupPanel"
    Private Sub mnuPopupPanel_Opened(sender As Object, e As EventArgs) Handles mnuPopupPanel.Opened
        ' Checked each time the menu opens, so mnuCPanel is enabled only while the first outside
        ' panel is visible.
        mnuCPanel.Enabled = Outsidepanel(0).Visible
    End Sub
#End Region
#End Region


#Region "PanelType ToollBar"
    ''' <summary>
    ''' Commands for the panel type list, chosen by the clicked item's Tag text.
    ''' </summary>
    Private Sub PanelTypeTooBar_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles PanelTypeToolBar.ItemClicked
        Select Case e.ClickedItem.Tag.ToString
            Case "Save"

                SaveFiles()

            Case "Open"

                ' A negative SelectedListIndex means no type is selected.
                If SelectedListIndex < 0 Then
                    MsgBox("Please select one type to open.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ProjectPanel for Canvas")
                Else
                    OpenPanelTypeSelected()
                End If
            Case "Preview"
                ' Preview goes on only when MultiselectedIndex returns more than 0; then the last
                ' list index and SelectedTypes are passed to SetPrintVariables.
                SelectedListIndex = MultiselectedIndex()
                If SelectedListIndex > 0 Then
                    SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
                Else
                    MsgBox("Please select panel type(s) to preview.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ProjectPanel for Canvas")
                End If

            Case "Delete"

                Dim flstr As String
                flstr = Nothing
                ' Before deleting, SelectedTypes is searched for the file of the open panel type.
                ' flstr stays Nothing if it is not found.
                SelectedListIndex = MultiselectedIndex()
                If SelectedListIndex > 0 Then
                    Dim i As Integer
                    For i = 0 To lstTypesList.Items.Count - 1
                        If SelectedTypes(i) = strPanelTypeName & ".pty" Then
                            flstr = SelectedTypes(i)
                        End If
                    Next
                End If

                ' Only when the delete reports success and the open type was one of those deleted
                ' is the design frame cleared.
                If cmm.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir, ".pty") = True Then
                    If flstr = strPanelTypeName & ".pty" Then
                        ClearFrame()
                    End If
                End If
            Case "Refresh"
                RefreshTypesList()
            Case "Select"

                ' Selects every entry in the types list.
                For i As Integer = 0 To lstTypesList.Items.Count - 1
                    lstTypesList.SetSelected(i, True)
                Next i
        End Select
    End Sub
#End Region

#Region "Tile Popup Menu"
    ''' <summary>
    ''' Ignored while RunCatalog is set. The four back-tile types get no context menu; all others
    ''' get mnuPopupTile. A left button starts a drag of this existing tile; any other button stops
    ''' dragging and sets which menu items are shown.
    ''' </summary>
    Private Sub cTile_MouseDown(sender As Object, e As MouseEventArgs)
        If RunCatalog Then Exit Sub
        Dim Tag As Short = CType(sender, CanvasTile).Index
        intcurrentTile = Tag
        If cTile(Tag).Type = CanvasTile.TileTypes.Lower_Open_BK Or cTile(Tag).Type = CanvasTile.TileTypes.Upper_Open_BK Or cTile(Tag).Type = CanvasTile.TileTypes.Upper_Window_BK Or cTile(Tag).Type = CanvasTile.TileTypes.Upper_Window_Custom_BK Then
            cTile(Tag).ContextMenuStrip = Nothing
        Else
            cTile(Tag).ContextMenuStrip = Me.mnuPopupTile
        End If
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Cursor = cCursors.customCursors(0)
            TileMouseDown(Tag, cTile(Tag).Type, cTile(Tag).TileHeight, e, True)
        Else
            Dragging = False
            ' The color item is shown only for tiles whose Tag is "Fabric".
            Select Case cTile(Tag).Tag.ToString
                Case "Fabric"
                    mnuTileColor.Visible = True
                Case Else
                    mnuTileColor.Visible = False
            End Select

            Select Case cTile(Tag).Type
                ' The power option item is shown only for the eight power/data and credenza tile
                ' types, the same set that PowerDataCutoutOptions checks.
                Case CanvasTile.TileTypes.Lower_Power_Data_Painted, CanvasTile.TileTypes.Lower_Power_Data_Fabric, CanvasTile.TileTypes.Lower_Power_Data_FabricR, CanvasTile.TileTypes.Lower_Power_Credenza_Height_Fabric, CanvasTile.TileTypes.Lower_Power_Credenza_Height_FabricR, CanvasTile.TileTypes.Lower_Power_Credenza_Height_Painted,
                                            CanvasTile.TileTypes.Upper_Power_Data_fabric, CanvasTile.TileTypes.Upper_Power_Data_fabricR
                    mnuPowerOption.Visible = True
                Case Else
                    mnuPowerOption.Visible = False
            End Select
        End If
    End Sub
    Private Sub cTile_MouseLeave(sender As Object, e As EventArgs)
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' While dragging with the left button held, each move goes to TileMouseMove; otherwise the
    ''' hover cursor and right-click hint are shown.
    ''' </summary>
    Private Sub cTile_MouseMove(sender As Object, e As MouseEventArgs)
        Dim Tag As Integer = CType(sender, CanvasTile).Index
        If Dragging = True And e.Button = Windows.Forms.MouseButtons.Left Then
            TileMouseMove(Tag)
        Else
            Me.Cursor = cCursors.customCursors(1)
            Status_Text_Icon("Right click for Options", Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Ends a drag with TileMouseUp for this tile, then clears Dragging and restores the hover
    ''' cursor.
    ''' </summary>
    Private Sub cTile_MouseUp(sender As Object, e As MouseEventArgs)

        Dim Tag As Short = CType(sender, CanvasTile).Index
        If Dragging = True Then
            TileMouseUp(Tag, True)
            Dragging = False
            Me.Cursor = cCursors.customCursors(1)
        End If

    End Sub
    Private Sub newTile_MouseDown(ByVal Index As Integer, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileType As CanvasTile.TileTypes)
        'This will add a tile from toolbar on mouse down
        Me.Cursor = cCursors.customCursors(0)
        ' FindAvailableTileIndex returns 100 when no tile slot is free; the new tile is then
        ' refused.
        intcurrentTile = FindAvailableTileIndex()
        If intcurrentTile = 100 Then
            MsgBox("Run out of index.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information Or MsgBoxStyle.Question, "ProjectPanel for Canvas")
            Exit Sub
        End If
        ' The toolbar code picks the TileHeights member with the same number, e.g. 37 gives TH_37.
        ' An unknown code does nothing beyond the cursor change and the new intcurrentTile. False
        ' marks a new tile, where cTile_MouseDown passes True.
        Select Case Index
            Case 37 ' 11H power data cutout panel type
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_37, e, False)
            Case 41 '19H type
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_41, e, False)
            Case 48 '30H type
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_48, e, False)
            Case 52
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_52, e, False)
            Case 63
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_63, e, False)
            Case 42
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_42, e, False)
            Case 46
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_46, e, False)
            Case 53
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_53, e, False)
            Case 57
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_57, e, False)
            Case 68
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_68, e, False)
            Case 11
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_11, e, False)
            Case 19
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_19, e, False)
            Case 30
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_30, e, False)
            Case 7 '7 hight power data cutout
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_7, e, False)
            Case 18
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_18, e, False)
            Case 22
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_22, e, False)
            Case 33
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_33, e, False)
            Case 24
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_24, e, False)
            Case 35
                TileMouseDown(intcurrentTile, TileType, CanvasTile.TileHeights.TH_35, e, False)
        End Select
    End Sub

    ''' <summary>
    ''' Opens the power/data option dialog as a modal window, only for the eight power/data and
    ''' credenza tile types; newTile is passed to the dialog's constructor.
    ''' </summary>
    Private Sub PowerDataCutoutOptions(ByVal tileType As CanvasTile.TileTypes, newTile As Boolean)
        If tileType = CanvasTile.TileTypes.Lower_Power_Credenza_Height_Fabric Or tileType = CanvasTile.TileTypes.Lower_Power_Credenza_Height_FabricR Or tileType = CanvasTile.TileTypes.Lower_Power_Credenza_Height_Painted Or
            tileType = CanvasTile.TileTypes.Lower_Power_Data_Fabric Or tileType = CanvasTile.TileTypes.Lower_Power_Data_FabricR Or tileType = CanvasTile.TileTypes.Lower_Power_Data_Painted Or
                                   tileType = CanvasTile.TileTypes.Upper_Power_Data_fabric Or tileType = CanvasTile.TileTypes.Upper_Power_Data_fabricR Then

            ' Do your stuff for Lower Credenza Tile and Lower Power Data Tile
            Dim objPowerDataOption As New frmPowerDataOption(newTile)
            objPowerDataOption.ShowDialog()
        End If
    End Sub
#End Region

#Region "Frame Sub"

    ''' <summary>
    ''' Sets the tile's Position. Upper window and open types are always T. Rails and monitor arms
    ''' are T at TH_7; otherwise they are T only when their Top equals the top of the highest
    ''' stacked panel or of the first panel, and M if not. All other types get NA.
    ''' </summary>
    Private Sub FindTileOnTopOfFrame(I As Integer)
        Dim cTile_index As CanvasTile = cTile(I)
        With cTile_index

            Dim Tile_top As Integer
            Dim Panel_top As Integer
            If .Type = CanvasTile.TileTypes.Upper_Window Or .Type = CanvasTile.TileTypes.Upper_Open Or .Type = CanvasTile.TileTypes.Upper_Window_Custom Then
                .Position = CanvasTile.TilePosition.T
            ElseIf .Type = CanvasTile.TileTypes.Rail Or .Type = CanvasTile.TileTypes.Monitor_Arm Then
                If .TileHeight = CanvasTile.TileHeights.TH_7 Then
                    .Position = CanvasTile.TilePosition.T
                Else
                    ' The first panel's top is its Top plus panelTop plus 1. With Top 40 and
                    ' panelTop 86 that is 127, so a rail at Top 127 becomes T.
                    Panel_top = Outsidepanel(0).Top + panelTop + 1

                    ' With no stacked panels Tile_top stays 0, so only the first panel's top can
                    ' make the tile T, unless the tile's own Top is 0.
                    If cPanel(0).StackOnCount > 0 Then
                        Tile_top = Outsidepanel(cPanel(0).StackOnCount).Top + panelTop + 1

                    End If

                    If CType(cTile_index, Control).Top = Tile_top Then
                        .Position = CanvasTile.TilePosition.T
                    Else
                        If CType(cTile_index, Control).Top = Panel_top Then
                            .Position = CanvasTile.TilePosition.T
                        Else
                            .Position = CanvasTile.TilePosition.M

                        End If

                    End If
                End If

            Else
                .Position = CanvasTile.TilePosition.NA
            End If

        End With
    End Sub 'End FindTileOnTopOfFrame

#End Region

End Class
