Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Start and close"
    ''' <summary>
    ''' Builds the form's working state in an order the later steps rely on. Tiles and frames are
    ''' created before GetPanelSettings, whose ViewPN and ViewImg loop over cTile(0 to 18) and
    ''' cPanel(0 to 3). The last open type is loaded only after colours and cursors are set.
    ''' </summary>
    Private Sub frmPanelBuilder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Wait = False
        PanelBuilderClosed = False

        lstTypeHeight = Me.lstTypesList.Height
        ' Adds the offsets of the nested containers pnlDesign, pnlGroup and pnlType to give
        ' pnlType's corner in form coordinates. For example, lefts of 10, 5 and 20 give panelLeft
        ' = 35, so an InsidePanel0.Left of 40 gives insidePanelLeft = 40 + 35 + 3 = 78.
        panelLeft = pnlDesign.Left + pnlGroup.Left + pnlType.Left
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        insidePanelLeft = InsidePanel0.Left + panelLeft + 3
        outsidePanelLeft = OutsidePanel0.Left + panelLeft + 3

        ' Reads the name that FormClosed wrote at the last close; the empty default means no type
        ' is reopened further down.
        CurrentSelectedType = cmm.INI_Read(iniFileName, "Current Selected Type", strPathINI, "")
        cboTypes.Text = CurrentSelectedType

        ' Both heights are taken before GetPanelSettings calls ViewStatusbar, which resizes by them.
        HeightStatusbar = Me.Height
        HeightNoStatusbar = Me.Height - StatusBar.Height

        Stack_Ok = True

        ' The form works with 19 tiles, 0 to 18.
        ReDim cTile(18)
        ' Every tile is created in code rather than in the designer. Each starts hidden at a fixed
        ' spot, and its Index matches its slot in cTile.
        For i As Integer = 0 To 18
            Dim t As New CanvasTile
            With t
                .Name = "CanvasTile" & i.ToString
                .Location = New Point(100, 500)
                .Index = CShort(i)
                .Visible = False
                ' On the form, otherwise the handlers below get no events.
                Me.Controls.Add(t)
                AddHandler .MouseDown, AddressOf cTile_MouseDown
                AddHandler .MouseMove, AddressOf cTile_MouseMove
                AddHandler .MouseLeave, AddressOf cTile_MouseLeave
                AddHandler .MouseUp, AddressOf cTile_MouseUp
            End With
            cTile(i) = t
        Next i

        ' The base frame (0) and up to three frames stacked on it.
        ReDim cPanel(3)
        ' Index equals the slot, so cPanel(i).Index = i for the base frame (0) and the stacked
        ' ones.
        For i As Integer = 0 To 3
            cPanel(i) = New cCanvasPanel
            cPanel(i).Index = i
        Next

        ' Fills the indexed control arrays from the designer controls before anything addresses
        ' them by number.
        SetControlArray()
        ' Must run after cTile and cPanel are filled. Before that, the loops in ViewPN and ViewImg
        ' would hit empty slots.
        GetPanelSettings()

        RefreshTypesList()

        ' Slots 1 to 10 of ColorColor and ColorText are paired: ColorColor(3) holds
        ' cColor.Color_3, and ColorText(3) is "FB3". Slot 0 is not set here.
        With cColor
            ColorColor(1) = .Color_1
            ColorColor(2) = .Color_2
            ColorColor(3) = .Color_3
            ColorColor(4) = .Color_4
            ColorColor(5) = .Color_5
            ColorColor(6) = .Color_6
            ColorColor(7) = .Color_7
            ColorColor(8) = .Color_8
            ColorColor(9) = .Color_9
            ColorColor(10) = .Color_10
        End With
        For i As Integer = 1 To 10
            ColorText(i) = "FB" & i
        Next

        cCursors.LoadCustomCursors()

        ' Unregistered, the program designs and opens types but neither names, saves nor prints them.
        SetProjectPanelEnabled(PMRegistered)
        TabG_5.Checked = True

        ' The type open at the last close is opened again.
        If CurrentSelectedType <> "" Then
            ' The result of Load_PTY is not checked here; the saved name is cleared afterwards
            ' either way.
            Load_PTY(strTheProjectPath & "\" & CurrentSelectedType & ".pty")
            CurrentSelectedType = ""
        End If
        ' The timer starts last, once tiles, frames and the reopened type are in place.
        Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' One flag switches every save, print and type-choice control at once, both menu items and
    ''' toolbar buttons; a new save or print control needs adding here to follow registration.
    ''' </summary>
    Private Sub SetProjectPanelEnabled(ByVal b As Boolean)
        mnuPrint.Enabled = b
        mnuPrintPreview.Enabled = b
        mnuSave.Enabled = b
        mnuSaveAs.Enabled = b
        cboTypes.Enabled = b
        btnSavePanelType.Enabled = b
        btnPreviewPanelType.Enabled = b
        btSave.Enabled = b
        btSaveAs.Enabled = b
        btPrint.Enabled = b
        btPrintPreview.Enabled = b
    End Sub

    ''' <summary>
    ''' Pages and Tab_Page run from 1 to 16, the frame-related arrays from 0 to 3, markout and
    ''' markin from 0 to 15, and Ex_PBaseFrame from 0 to 6. Code elsewhere can then reach these
    ''' controls by number instead of by name.
    ''' </summary>
    Private Sub SetControlArray()
        Pages(1) = TabG_1 : Pages(2) = TabG_2 : Pages(3) = TabG_3 : Pages(4) = TabG_4
        Pages(5) = TabG_5 : Pages(6) = TabG_6 : Pages(7) = TabG_7 : Pages(8) = TabG_8
        Pages(9) = TabG_9 : Pages(10) = TabG_10 : Pages(11) = TabG_11 : Pages(12) = TabG_12
        Pages(13) = TabG_13 : Pages(14) = TabG_14 : Pages(15) = TabG_15 : Pages(16) = TabG_16

        Tab_Page(1) = Tab_Page1 : Tab_Page(2) = Tab_Page2 : Tab_Page(3) = Tab_Page3 : Tab_Page(4) = Tab_Page4
        Tab_Page(5) = Tab_Page5 : Tab_Page(6) = Tab_Page6 : Tab_Page(7) = Tab_Page7 : Tab_Page(8) = Tab_Page8
        Tab_Page(9) = Tab_Page9 : Tab_Page(10) = Tab_Page10 : Tab_Page(11) = Tab_Page11 : Tab_Page(12) = Tab_Page12
        Tab_Page(13) = Tab_Page13 : Tab_Page(14) = Tab_Page14 : Tab_Page(15) = Tab_Page15 : Tab_Page(16) = tab_Page16

        Outsidepanel(0) = OutsidePanel0 : Outsidepanel(1) = OutsidePanel1 : Outsidepanel(2) = OutsidePanel2 : Outsidepanel(3) = OutsidePanel3
        Insidepanel(0) = InsidePanel0 : Insidepanel(1) = InsidePanel1 : Insidepanel(2) = InsidePanel2 : Insidepanel(3) = InsidePanel3
        outsidePic(0) = outsidePic_0 : outsidePic(1) = outsidePic_1 : outsidePic(2) = outsidePic_2 : outsidePic(3) = outsidePic_3
        lblpanelout(0) = lblPanelOut0 : lblpanelout(1) = lblPanelOut1 : lblpanelout(2) = lblPanelOut2 : lblpanelout(3) = lblPanelOut3
        pnlLabel(0) = pnlLabel0 : pnlLabel(1) = pnlLabel1 : pnlLabel(2) = pnlLabel2 : pnlLabel(3) = pnlLabel3

        markout(0) = Markout0 : markout(1) = Markout1 : markout(2) = Markout2 : markout(3) = Markout3
        markout(4) = Markout4 : markout(5) = Markout5 : markout(6) = Markout6 : markout(7) = Markout7
        markout(8) = Markout8 : markout(9) = MarkOut9 : markout(10) = Markout10 : markout(11) = Markout11
        markout(12) = Markout12 : markout(13) = Markout13 : markout(14) = Markout14 : markout(15) = Markout15
        markin(0) = MarkIn0 : markin(1) = MarkIn1 : markin(2) = MarkIn2 : markin(3) = MarkIn3
        markin(4) = MarkIn4 : markin(5) = MarkIn5 : markin(6) = MarkIn6 : markin(7) = MarkIn7
        markin(8) = MarkIn8 : markin(9) = MarkIn9 : markin(10) = MarkIn10 : markin(11) = MarkIn11
        markin(12) = MarkIn12 : markin(13) = MarkIn13 : markin(14) = MarkIn14 : markin(15) = MarkIn15

        Ex_PBaseFrame(0) = Ex_BaseFrame_P_0 : Ex_PBaseFrame(1) = Ex_BaseFrame_P_1 : Ex_PBaseFrame(2) = Ex_BaseFrame_P_2
        Ex_PBaseFrame(3) = Ex_BaseFrame_P_3 : Ex_PBaseFrame(4) = Ex_BaseFrame_P_4 : Ex_PBaseFrame(5) = Ex_BaseFrame_P_5
        Ex_PBaseFrame(6) = Ex_BaseFrame_P_6

        ' The add-on palette, by the Tag each item carries (1 to 8).
        Ex_AddFrame(1) = Ex_StackingFrame_1 : Ex_AddFrame(2) = Ex_StackingFrame_2
        Ex_AddFrame(3) = Ex_StackingWindow1 : Ex_AddFrame(4) = Ex_StackingWindow2
        Ex_AddFrame(5) = Ex_TopScreen0 : Ex_AddFrame(6) = Ex_TopScreen1 : Ex_AddFrame(7) = Ex_TopScreen2
        Ex_AddFrame(8) = Ex_UPScreen1
        lblAddOnNumber(1) = lblStackingFrameNumber1 : lblAddOnNumber(2) = lblStackingFrameNumber2
        lblAddOnNumber(3) = lblStackingWindowNumber1 : lblAddOnNumber(4) = lblStackingWindowNumber2
        lblAddOnNumber(5) = lblTopScreenNumber0 : lblAddOnNumber(6) = lblTopScreenNumber1 : lblAddOnNumber(7) = lblTopScreenNumber2
        lblAddOnNumber(8) = lblUpScreenNumber1
    End Sub

    ''' <summary>
    ''' Each setting is copied into its flag, and the matching routine then applies it to the form.
    ''' Those routines also write the value back and call Save, so startup saves every setting again
    ''' unchanged.
    ''' </summary>
    Private Sub GetPanelSettings()
        boolAlwaysOnTop = My.Settings.AlwaysOnTop
        AllWaysOnTop()

        boolViewStatusBar = My.Settings.ViewStatusBar
        ViewStatusbar()

        boolViewPartNumber = My.Settings.ViewPartNumber
        ViewPN()

        boolViewImgOnTile = My.Settings.ViewImgOnTile
        ViewImg()

        boolViewTips = My.Settings.ViewTips
        ShowTips()

        ' This routine takes the setting as an argument and sets bool_TAG5_IsColor itself, unlike
        ' the flag-then-routine pairs above.
        sifOption_Color(My.Settings.Tag5IsColor)
        bool_Tag4 = My.Settings.Tag4
        mnuSIFTag4.Checked = bool_Tag4

        boolCatalogView = My.Settings.CatalogView
        btCatalogView.Checked = boolCatalogView

        picStatusBarColor.BackColor = My.Settings.FabricColor
    End Sub

    ''' <summary>
    ''' The panel image is taken once the form is painted. The print preview reads the two keys.
    ''' </summary>
    Private Sub frmPanelBuilder_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        picturepaneltype()

        ' PrintClosed is reset to False each time the form is shown, so a True left by an earlier
        ' preview is not read as a new close.
        cmm.INI_Write("Print", "MeVisible", "True", strPathINI)
        cmm.INI_Write("Print", "PrintClosed", "False", strPathINI)
    End Sub

    ''' <summary>
    ''' PromptForSaving returns True only when the user picks Cancel, and only then is the close
    ''' stopped. Yes and No both let it go ahead.
    ''' </summary>
    Private Sub frmPanelBuilder_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If PromptForSaving() Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' If the type was never named, strPanelTypeName is empty. An empty name is written, and the
    ''' next Load then opens no type.
    ''' </summary>
    Private Sub frmPanelBuilder_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        PanelBuilderClosed = True
        PrintPreview = False
        Timer.Enabled = False

        ' The next Load opens this type again.
        cmm.INI_Write(iniFileName, "Current Selected Type", strPanelTypeName, strPathINI)
    End Sub

    ''' <summary>
    ''' Asks to save a changed type. Returns True when the user cancels, which keeps the form open.
    ''' </summary>
    Private Function PromptForSaving() As Boolean
        ' An unchanged type needs no dialog and never blocks closing or printing.
        If Not typeChanged Then Return False

        Dim name As String = If(strPanelTypeName = "", "Untitled", strPanelTypeName)
        Select Case MsgBox("Do you want to save changes to " & Chr(34) & name & Chr(34) & " ?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Information, sTitle)
            Case MsgBoxResult.Cancel
                Return True
            ' Clearing typeChanged means a later call, such as FormClosing after a print preview,
            ' returns False without asking again.
            Case MsgBoxResult.No
                typeChanged = False
            ' This branch handles Yes. A type with no name yet goes through SaveAs, while a named
            ' one is saved in place.
            Case Else
                If strPanelTypeName = "" Then
                    SaveAs()
                Else
                    SaveFiles()
                End If
        End Select
        Return False
    End Function
#End Region

#Region "View and options"
    ''' <summary>
    ''' Applies the flag to the form, the toolbar button and the menu item, then saves it so the
    ''' next start reads it back in GetPanelSettings.
    ''' </summary>
    Private Sub AllWaysOnTop()
        TopMost = boolAlwaysOnTop
        btOnTop.Checked = boolAlwaysOnTop
        mnuOnTop.Checked = boolAlwaysOnTop
        My.Settings.AlwaysOnTop = boolAlwaysOnTop
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Hides or shows the status bar and resizes the form by its height.
    ''' </summary>
    Private Sub ViewStatusbar()
        mnuStatusbar.Checked = boolViewStatusBar
        btStatus.Checked = boolViewStatusBar
        StatusBar.Visible = boolViewStatusBar
        ' Uses the two heights taken in Load. With a form 600 high and a status bar 22 high,
        ' hiding the bar sets Height to 578, and showing it restores 600.
        Height = If(boolViewStatusBar, HeightStatusbar, HeightNoStatusbar)
        My.Settings.ViewStatusBar = boolViewStatusBar
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Redraws the part numbers of the placed tiles and the visible frames.
    ''' </summary>
    Private Sub ViewPN()
        btPN.Checked = boolViewPartNumber
        mnuPN.Checked = boolViewPartNumber
        My.Settings.ViewPartNumber = boolViewPartNumber
        My.Settings.Save()

        ' The bounds 18 and 3 match the sizes of cTile and cPanel fixed in Load.
        For i As Integer = 0 To 18
            If cTile(i).Placed Then AssignTilePartnumber(i)
        Next
        For i As Integer = 0 To 3
            If cPanel(i).Visible Then AssignPanelPartnumber(i, False)
        Next
        ' Called once more for the base frame with True, whether or not it is visible.
        AssignPanelPartnumber(0, True)
    End Sub

    Private Sub ViewImg()
        btGraphic.Checked = boolViewImgOnTile
        mnuGraphic.Checked = boolViewImgOnTile
        My.Settings.ViewImgOnTile = boolViewImgOnTile
        My.Settings.Save()

        For i As Integer = 0 To 18
            If cTile(i).Placed Then AssignTileImage(i)
        Next
    End Sub

    ''' <summary>
    ''' One flag controls the tips of the main menu, both toolbars and the ToolTip component
    ''' together.
    ''' </summary>
    Private Sub ShowTips()
        mnuShowTip.Checked = boolViewTips
        btToolTip.Checked = boolViewTips
        mnuMain.ShowItemToolTips = boolViewTips
        MnuToolBar.ShowItemToolTips = boolViewTips
        PanelTypeToolBar.ShowItemToolTips = boolViewTips
        ToolTip.Active = boolViewTips
        My.Settings.ViewTips = boolViewTips
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' SIF Tag5: the separator line as a colour (True) or as the side level (False); one of the
    ''' two menu items is checked.
    ''' </summary>
    Private Sub sifOption_Color(ByVal optionColor As Boolean)
        ' Both menu items follow one argument, so exactly one of them is checked.
        bool_TAG5_IsColor = optionColor
        mnuSIFColor.Checked = optionColor
        mnuSifSideLevel.Checked = Not optionColor
        My.Settings.Tag5IsColor = bool_TAG5_IsColor
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The picture of the design panel that the print preview and the type list use.
    ''' </summary>
    Private Sub picturepaneltype()
        ' DoEvents lets pending paint messages run first, so the captured image shows the panel's
        ' current layout. The capture is then passed through ResizedBitmap with the factor "0.85".
        Application.DoEvents()
        bmpPanelType = cCopy.GetFormImage(pnlType)
        bmpPanelType = cmm.ResizedBitmap("0.85", bmpPanelType)
    End Sub

    ''' <summary>
    ''' Shows a placed frame, or the top trim of the base frame, in its property grid.
    ''' </summary>
    Private Sub UpdateFrameProperty(ByVal index As Integer, ByVal topcap As Boolean)
        ' A frame that is not visible leaves both grids as they were. The top trim grid always
        ' shows cPanel(0), whatever index is passed, since the trim belongs to the base frame.
        If Not cPanel(index).Visible Then Exit Sub
        ShowPropertyWindow(topcap, False)
        If topcap Then
            ToptrimPropertyGrid.SelectedObject = cPanel(0)
            ToptrimPropertyGrid.Refresh()
        Else
            PanelPropertyGrid.SelectedObject = cPanel(index)
            PanelPropertyGrid.Refresh()
        End If
    End Sub
#End Region

End Class
