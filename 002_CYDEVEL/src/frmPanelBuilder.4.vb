' Hosts the panel builder form's startup, view toggles, closing and base-frame setup. Load
' captures layout measurements, builds the tile and panel objects, and wires the control arrays.
' It then restores the saved view settings and lists the project's .pty files before reloading the
' type that was open last. Each view toggle follows one pattern: a form-level Boolean is set, then
' a routine syncs its button and menu item, applies it and saves it to My.Settings. Base-frame
' routines read cPanel(0) to choose frame images, part numbers and option labels.
Option Explicit On
Imports PBComm
Imports PBPrint

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies boolAlwaysOnTop to the form, its toolbar button and menu item, and saves it at once.
    ''' Callers set the Boolean first; this routine only reflects it.
    ''' </summary>
    Private Sub AllWaysOnTop()
        TopMost = boolAlwaysOnTop
        btOnTop.Checked = boolAlwaysOnTop
        mnuOnTop.Checked = boolAlwaysOnTop
        My.Settings.AlwaysOnTop = boolAlwaysOnTop
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Shows or hides the status bar and resizes the form between two heights captured in Load. For
    ''' example, if the form is 600 high at load and the status bar 22, hiding it sets Height to
    ''' 578. Load must capture both heights before GetPanelSettings calls this, or Height would be
    ''' set from unset values.
    ''' </summary>
    Private Sub ViewStatusbar()
        mnuStatusbar.Checked = boolViewStatusBar
        btStatus.Checked = boolViewStatusBar
        StatusBar.Visible = boolViewStatusBar
        If boolViewStatusBar = False Then
            Height = HeightNoStatusbar
        Else
            Height = HeightStatusbar
        End If
        My.Settings.ViewStatusBar = boolViewStatusBar
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Syncs the part-number toggle and saves it, then reassigns every tile and panel label so the
    ''' new setting shows at once.
    ''' </summary>
    Private Sub ViewPN()
        btPN.Checked = boolViewPartNumber
        mnuPN.Checked = boolViewPartNumber
        My.Settings.ViewPartNumber = boolViewPartNumber
        My.Settings.Save()

        AssignAllPartNumber()
    End Sub
    ''' <summary>
    ''' Syncs the tile-image toggle and saves it, then redraws all 28 tiles through
    ''' AssignAllTileImage.
    ''' </summary>
    Private Sub ViewImg()
        btGraphic.Checked = boolViewImgOnTile
        mnuGraphic.Checked = boolViewImgOnTile
        My.Settings.ViewImgOnTile = boolViewImgOnTile
        My.Settings.Save()

        AssignAllTileImage()
    End Sub
    Private Sub AssignAllTileImage()
        Dim i As Integer

        ' Tiles are indexed 0 to 27, matching the 28 tiles that SetControlArray creates.
        For i = 0 To 27
            AssignTileImage(i)
        Next i
    End Sub
    ''' <summary>
    ''' Tooltips are switched on the main menu, both tool strips and the shared ToolTip component,
    ''' so one setting governs them all.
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
    ''' The two SIF tag 5 menu items act as a pair: exactly one is checked. bool_TAG5_IsColor
    ''' follows the argument and is saved.
    ''' </summary>
    Private Sub sifOption_Color(ByVal optionColor As Boolean)
        If optionColor = False Then
            mnuSIFTag5SideLevel.Checked = True
            mnuSIFTag5Color.Checked = False
            bool_TAG5_IsColor = False
        Else
            mnuSIFTag5Color.Checked = True
            mnuSIFTag5SideLevel.Checked = False
            bool_TAG5_IsColor = True
        End If

        My.Settings.Tag5IsColor = bool_TAG5_IsColor
        My.Settings.Save()
    End Sub
    Private Sub frmPanelBuilder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim file As String

        ' Resets the shared flags first, so that later code sees a builder that is open and not
        ' waiting.
        Wait = False
        PanelBuilderClosed = False

        ' Keeps the list's designed height for later use.
        lstTypeHeight = Me.lstTypesList.Height

        ' Sums the nested container offsets to get the design area's left edge within the form.
        ' For example, offsets 10, 5 and 20 give 35; with InsidePanel0.Left at 8, insidePanelLeft
        ' becomes 35 + 8 + 3 = 46.
        panelLeft = pnlDesign.Left + pnlGroup.Left + pnlType.Left
        insidePanelLeft = InsidePanel0.Left + panelLeft + 3
        outsidePanelLeft = OutsidePanel0.Left + panelLeft + 3

        ' Reads the type that was open when the builder last closed (CloseBuilder writes it). An
        ' empty default means no type is reloaded below.
        CurrentSelectedType = _comm.INI_Read("CYDEVEL", "Current Selected Type", strPathINI, "")
        cboTypes.Text = CurrentSelectedType

        ' The form is measured here with the status bar in its designed, visible state. These two
        ' heights are what ViewStatusbar switches between.
        HeightStatusbar = Me.Height
        HeightNoStatusbar = Me.Height - StatusBar.Height

        Stack_Ok = True

        ' These placeholder tiles are replaced by SetControlArray, which builds fresh TelleRio
        ' controls with event handlers for indexes 0 to 27.
        ReDim cTile(28)

        Dim i As Int16

        For i = 0 To 27
            cTile(i) = New TelleRio
            cTile(i).Index = i
            cTile(i).Visible = False
        Next

        ' The three panel objects, indexed 0 to 2, hold the builder's panels; index 0 is the base
        ' frame used throughout the routines below.
        ReDim cPanel(3)
        For i = 0 To 2
            cPanel(i) = New cMIREBEXPanel
            cPanel(i).Index = i
        Next

        ' The order matters: GetPanelSettings calls ViewPN and ViewImg, which walk the tiles and
        ' labels, so the control arrays must be filled first.
        SetControlArray()
        GetPanelSettings()
        With lstTypesList
            .Items.Clear()
            .Refresh()

            ' The first Dir call takes the pattern and returns the first match. Each Dir() with no
            ' argument returns the next match, and the loop ends when Dir returns an empty string.
            file = Dir(strTheProjectPath & "\" & "*" & ".pty", vbNormal)

            Do While file <> ""
                .Items.Add(file)
                file = Dir()

                ' Lets the form keep painting while a large project folder is listed.
                Application.DoEvents()
            Loop
        End With

        ' Both arrays are filled from index 1 to 10, so slot 0 is not set here. Each colour from
        ' cColor is paired with its label text at the same index.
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

            ColorText(1) = "FB1"
            ColorText(2) = "FB2"
            ColorText(3) = "FB3"
            ColorText(4) = "FB4"
            ColorText(5) = "FB5"
            ColorText(6) = "FB6"
            ColorText(7) = "FB7"
            ColorText(8) = "FB8"
            ColorText(9) = "FB9"
            ColorText(10) = "FB10"
        End With

        cCursors.LoadCustomCursors()

        ' Without registration, the save, print and preview commands and the type combo box are
        ' disabled.
        If PMRegistered = False Then
            DisableProjectPanel()
        Else
            EnableProjectPanel()
        End If
        ' Selects this tab as the default group page.
        TabG_5.Checked = True

        ' Reloads the type saved at the last close from the project folder. The name is then
        ' cleared so this reload happens only once.
        If CurrentSelectedType <> "" Then
            Load_PTY(strTheProjectPath & "\" & CurrentSelectedType & ".pty")
            CurrentSelectedType = ""
        End If
        ' The timer starts only after every array and setting is in place, and CloseBuilder stops
        ' it.
        Timer.Enabled = True
    End Sub
    ''' <summary>
    ''' Mirrors EnableProjectPanel control for control, so any control added to one must be added to
    ''' the other.
    ''' </summary>
    Private Sub DisableProjectPanel()

        mnuPrint.Enabled = False
        mnuPrintPreview.Enabled = False
        mnuSave.Enabled = False
        mnuSaveAs.Enabled = False
        cboTypes.Enabled = False
        btnSavePanelType.Enabled = False
        btSave.Enabled = False
        btSaveAs.Enabled = False
        btPrint.Enabled = False
        btPrintPreview.Enabled = False
        btnPreviewPanelType.Enabled = False

    End Sub
    Private Sub EnableProjectPanel()

        mnuPrint.Enabled = True
        mnuPrintPreview.Enabled = True
        mnuSave.Enabled = True
        mnuSaveAs.Enabled = True
        btnSavePanelType.Enabled = True
        cboTypes.Enabled = True
        btSave.Enabled = True
        btSaveAs.Enabled = True
        btPrint.Enabled = True
        btPrintPreview.Enabled = True
        btnPreviewPanelType.Enabled = True

    End Sub
    Private Sub SetControlArray()
        ' Pages and Tab_Page are filled from 1 to 16, while the panel, picture, label and marker
        ' arrays start at 0. Callers must use the matching base.
        Pages(1) = GroupRadio1
        Pages(2) = GroupRadio2
        Pages(3) = TabG_3
        Pages(4) = TabG_4
        Pages(5) = TabG_5
        Pages(6) = GroupRadio6
        Pages(7) = TabG_7
        Pages(8) = TabG_8
        Pages(9) = GroupRadio9
        Pages(10) = TabG_10
        Pages(11) = TabG_11
        Pages(12) = TabG_12
        Pages(13) = GroupRadio13
        Pages(14) = TabG_14
        Pages(15) = GroupRadio15
        Pages(16) = GroupRadio16

        Tab_Page(1) = Tab_Page1
        Tab_Page(2) = Tab_Page2
        Tab_Page(3) = Tab_Page3
        Tab_Page(4) = Tab_Page4
        Tab_Page(5) = Tab_Page5
        Tab_Page(6) = Tab_Page6
        Tab_Page(7) = Tab_Page7
        Tab_Page(8) = Tab_Page8
        Tab_Page(9) = Tab_Page9
        Tab_Page(10) = Tab_Page10
        Tab_Page(11) = Tab_Page11
        Tab_Page(12) = Tab_Page12
        Tab_Page(13) = Tab_Page13
        Tab_Page(14) = Tab_Page14
        Tab_Page(15) = Tab_Page15
        Tab_Page(16) = tab_Page16


        ' Four outside and inside slots, 0 to 3, are wired here, though OptionCheckMarkerOff only
        ' walks 0 to 2.
        Outsidepanel(0) = OutsidePanel0
        Outsidepanel(1) = OutsidePanel1
        Outsidepanel(2) = OutsidePanel2
        Outsidepanel(3) = OutsidePanel3

        outsidePic(0) = OutsidePictureZero
        outsidePic(1) = OutsidePictureOne
        outsidePic(2) = OutsidePictureTwo
        outsidePic(3) = OutsidePictureThree


        Insidepanel(0) = InsidePanel0
        Insidepanel(1) = InsidePanel1
        Insidepanel(2) = InsidePanel2
        Insidepanel(3) = InsidePanel3

        lblpanelout(0) = lblPanelOut0
        lblpanelout(1) = lblPanelOut1
        lblpanelout(2) = lblPanelOut2
        lblpanelout(3) = lblPanelOut3


        pnlLabel(0) = pnlLabel0
        pnlLabel(1) = pnlLabel1
        pnlLabel(2) = pnlLabel2
        pnlLabel(3) = pnlLabel3

        Dim i As Integer


        ' Each tile gets a unique name and its index, starts hidden and off to one side, and
        ' shares the same four mouse handlers. The handlers can tell the tiles apart by Index.
        For i = 0 To 27

            _TelleRio = New TelleRio

            With _TelleRio
                .Name = "TelleRio" & i.ToString
                .Parent = Me
                .Location = New Point(100, 500)
                .Index = i
                .Visible = False
                .Width = 105

                ' add to form controls collection otherwise events handlers (see below) do not work
                Me.Controls.Add(_TelleRio)

                ' assign event handlers
                AddHandler _TelleRio.MouseDown, AddressOf cTile_MouseDown
                AddHandler _TelleRio.MouseMove, AddressOf cTile_MouseMove
                AddHandler _TelleRio.MouseLeave, AddressOf cTile_MouseLeave
                AddHandler _TelleRio.MouseUp, AddressOf cTile_MouseUp

                ' The new control replaces the placeholder that Load put in this slot.
                cTile(i) = _TelleRio
            End With
        Next i

        'MarkOut:
        markout(0) = Markout0
        ' The array order does not follow the control names: slots 10 to 18 hold the underscored
        ' controls 0_ to 8_, and slots 19 to 24 hold 10 to 15. Code that indexes markout must use
        ' these slots.
        markout(1) = Markout1
        markout(2) = Markout2
        markout(3) = Markout3
        markout(4) = Markout4
        markout(5) = markout5
        markout(6) = markout6
        markout(7) = markout7
        markout(8) = markout8
        markout(9) = markOut9_
        markout(10) = Markout0_
        markout(11) = Markout1_
        markout(12) = Markout2_
        markout(13) = Markout3_
        markout(14) = MarkOut4_
        markout(15) = markout5_
        markout(16) = markout6_
        markout(17) = markout7_
        markout(18) = markout8_
        markout(19) = Markout10
        markout(20) = Markout11
        markout(21) = Markout12
        markout(22) = Markout13
        markout(23) = Markout14
        markout(24) = Markout15

        'MarkIn
        markin(0) = MarkIn0
        ' Same layout as markout: slots 10 to 18 are the underscored controls and 19 to 24 are 10
        ' to 15.
        markin(1) = MarkIn1
        markin(2) = MarkIn2
        markin(3) = MarkIn3
        markin(4) = MarkIn4
        markin(5) = markin5
        markin(6) = MarkIn6
        markin(7) = MarkIn7
        markin(8) = MarkIn8
        markin(9) = markIn9_
        markin(10) = markin0_
        markin(11) = markin1_
        markin(12) = markin2_
        markin(13) = markin3_
        markin(14) = markin4_
        markin(15) = Markin5_
        markin(16) = markin6_
        markin(17) = MarkIn7_
        markin(18) = markin8_
        markin(19) = MarkIn10
        markin(20) = MarkIn11
        markin(21) = MarkIn12
        markin(22) = MarkIn13
        markin(23) = MarkIn14
        markin(24) = MarkIn15

    End Sub
    Private Sub GetPanelSettings()
        ' Each setting is loaded into its Boolean, then its apply routine runs. Each apply routine
        ' also saves the settings again, so the whole chain writes My.Settings several times.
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

        ' Tag 4 and catalog view only update their check marks here. Nothing else is applied for
        ' them at load.
        sifOption_Color(My.Settings.Tag5IsColor)
        bool_Tag4 = My.Settings.Tag4
        mnuSIFTag4.Checked = bool_Tag4

        boolCatalogView = My.Settings.CatalogView
        btCatalogView.Checked = boolCatalogView

        picStatusBarColor.BackColor = My.Settings.FabricColor

    End Sub

    Private Sub frmPanelBuilder_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Runs on Shown rather than Load, so the panel area has been drawn before it is captured
        ' as an image.
        picturepaneltype()

        ' Records in the INI file that this form is visible and that printing is not closed.
        _comm.INI_Write("Print", "MeVisible", "True", strPathINI)
        _comm.INI_Write("Print", "PrintClosed", "False", strPathINI)
    End Sub

    Private Sub frmPanelBuilder_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Reapplies the saved topmost state each time the form is activated, because
        ' ShowPanelOption clears TopMost while its dialog is open.
        TopMost = boolAlwaysOnTop
    End Sub

    Private Sub frmBuilder_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' PromptForSaving returns True only when the user picks Cancel, which keeps the form open.
        If PromptForSaving() Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frmBuilder_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        CloseBuilder()
    End Sub
    Private Sub CloseBuilder()
        ' The type name is written before _comm is released, because the INI write goes through
        ' _comm. Swapping these steps would leave no object to write with.
        PanelBuilderClosed = True

        PrintPreview = False
        cPrint = Nothing

        _comm.INI_Write("CYDEVEL", "Current Selected Type", strPanelTypeName, strPathINI)

        _comm = Nothing
        cCopy = Nothing
        cCursors = Nothing

        ' PrintPreview was set to False above, so the print module is always told here that
        ' preview is closed.
        cPBHEI.PrintPreviewClosed = PrintPreview
        Timer.Enabled = False

    End Sub
    ''' <summary>
    ''' Returns True to stop closing and False to let it go on. If nothing changed, it returns False
    ''' without asking.
    ''' </summary>
    Private Function PromptForSaving() As Boolean
        Dim answer As MsgBoxResult

        If typeChanged Then
            ' "Untitled" is shown only in the prompt. The name is put back to empty right after,
            ' so a Yes answer on an unnamed type goes to SaveAs rather than SaveFiles.
            If strPanelTypeName = "" Then
                strPanelTypeName = "Untitled"
            End If
            answer = MsgBox("Do you want to save changes to " & Chr(34) & strPanelTypeName & Chr(34) & " ?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Information, "ProjectPanel for Ethospace")
            If strPanelTypeName = "Untitled" Then
                strPanelTypeName = ""
            End If

            If answer = MsgBoxResult.Cancel Then
                Return True
            ElseIf answer = MsgBoxResult.No Then
                ' Choosing No clears the changed flag, so the same changes are not offered again.
                typeChanged = False
                Return False
            Else
                If strPanelTypeName = "" Then
                    SaveAs()
                Else
                    SaveFiles()
                End If
                Return False
            End If
        Else
            Return False
        End If
    End Function
    Private Sub AssignAllPartNumber()
        Dim i As Integer


        ' Refreshes the 28 tiles, then panels 0 to 2. The extra True call for panel 0 is the same
        ' call ShowPanelOption makes after setting the top cap part number. The frame option
        ' labels follow last.
        For i = 0 To 27
            AssignTilePartnumber(i)
        Next i

        For i = 0 To 2
            AssignPanelPartnumber(i, False)
        Next i

        AssignPanelPartnumber(0, True)
        SetFrameOptionPartnumber()
    End Sub
    Private Sub picturepaneltype()
        ' Hides the outside markers so they are not part of the captured image. DoEvents lets the
        ' panel repaint without them before GetFormImage copies it.
        OptionCheckMarkerOff(False)
        Application.DoEvents()

        bmpPanelType = cCopy.GetFormImage(pnlType)
        ' The capture is passed to ResizedBitmap with the factor text "0.85", and the result is
        ' kept in bmpPanelType. The markers are shown again afterwards.
        bmpPanelType = _comm.ResizedBitmap("0.85", bmpPanelType)

        OptionCheckMarkerOff(True)
    End Sub
    Private Sub SetExFrameImage(ByVal index As Integer)

        ' Picks the frame image from panel type and height. Heights not listed leave every picture
        ' unchanged. For E1109 the bare-frame choice and for E1118 the height and material are
        ' read from cPanel(0), whatever index is passed.
        Select Case cPanel(index).Type
            Case cMIREBEXPanel.PanelTypes.E1109
                If cPanel(0).isBareFrame Then
                    Select Case cPanel(index).pHeight
                        Case cMIREBEXPanel.PanelHeights.PH_30
                            BareFrame30.Image = My.Resources.bareFrame30a
                        Case cMIREBEXPanel.PanelHeights.PH_38
                            BareFrame38.Image = My.Resources.bareFrame38a
                        Case cMIREBEXPanel.PanelHeights.PH_46
                            BareFrame46.Image = My.Resources.bareFrame46a
                        Case cMIREBEXPanel.PanelHeights.PH_54
                            BareFrame54.Image = My.Resources.bareFrame54a
                        Case cMIREBEXPanel.PanelHeights.PH_62
                            BareFrame62.Image = My.Resources.bareFrame62a
                        Case cMIREBEXPanel.PanelHeights.PH_70
                            BareFrame70.Image = My.Resources.bareFrame70a
                        Case cMIREBEXPanel.PanelHeights.PH_86
                            BareFrame86.Image = My.Resources.bareFrame86a
                    End Select
                Else
                    Select Case cPanel(index).pHeight
                        Case cMIREBEXPanel.PanelHeights.PH_30
                            Frame30.Image = My.Resources.Frame30a
                        Case cMIREBEXPanel.PanelHeights.PH_38
                            Frame38.Image = My.Resources.Frame38a
                        Case cMIREBEXPanel.PanelHeights.PH_46
                            Frame46.Image = My.Resources.Frame46a
                        Case cMIREBEXPanel.PanelHeights.PH_54
                            Frame54.Image = My.Resources.Frame54a
                        Case cMIREBEXPanel.PanelHeights.PH_62
                            Frame62.Image = My.Resources.Frame62a
                        Case cMIREBEXPanel.PanelHeights.PH_70
                            Frame70.Image = My.Resources.Frame70a
                        Case cMIREBEXPanel.PanelHeights.PH_86
                            Frame86.Image = My.Resources.Frame86a
                    End Select
                End If
            ' Grooved frames have no bare-frame variant, so only height decides the picture.
            Case cMIREBEXPanel.PanelTypes.E1103
                Select Case cPanel(index).pHeight
                    Case cMIREBEXPanel.PanelHeights.PH_30
                        frameGrooved30.Image = My.Resources.GroovedFrame30a
                    Case cMIREBEXPanel.PanelHeights.PH_38
                        frameGrooved38.Image = My.Resources.GroovedFrame38a
                    Case cMIREBEXPanel.PanelHeights.PH_46
                        frameGrooved46.Image = My.Resources.GroovedFrame46a
                    Case cMIREBEXPanel.PanelHeights.PH_54
                        frameGrooved54.Image = My.Resources.GroovedFrame54a
                    Case cMIREBEXPanel.PanelHeights.PH_62
                        frameGrooved62.Image = My.Resources.GroovedFrame62a
                    Case cMIREBEXPanel.PanelHeights.PH_70
                        frameGrooved70.Image = My.Resources.GroovedFrame70a
                    Case cMIREBEXPanel.PanelHeights.PH_86
                        frameGrooved86.Image = My.Resources.GroovedFrame86a
                End Select
            ' These frame types use one picture each, whatever their height.
            Case cMIREBEXPanel.PanelTypes.E1116
                frameTrans38.Image = My.Resources.FrameTrans38a
            Case cMIREBEXPanel.PanelTypes.E1112
                StackingFrame.Image = My.Resources.StackingFramea
            Case cMIREBEXPanel.PanelTypes.E1118
                Select Case cPanel(0).pHeight
                    Case cMIREBEXPanel.PanelHeights.PH_62
                        ' At height 62 an F material selects the F picture box. At height 70 an A
                        ' material selects the plain box and any other material selects the F box.
                        ' Both boxes at one height use the same resource.
                        If cPanel(0).SlidingDoorMaterial = cMIREBEXPanel.SlidingDoorMaterials.F Then
                            Sliding_DoorF62.Image = My.Resources.SlidingDoor62a
                        Else
                            Sliding_Door62.Image = My.Resources.SlidingDoor62a
                        End If
                    Case cMIREBEXPanel.PanelHeights.PH_70
                        If cPanel(0).SlidingDoorMaterial = cMIREBEXPanel.SlidingDoorMaterials.A Then
                            Sliding_Door70.Image = My.Resources.SlidingDoor70a
                        Else
                            Sliding_DoorF70.Image = My.Resources.SlidingDoor70a
                        End If
                End Select
            Case cMIREBEXPanel.PanelTypes.E1119
                DoorFrame.Image = My.Resources.Doora
        End Select

    End Sub
    ''' <summary>
    ''' Despite the method's name, markersVisible is the visibility to apply: False hides the
    ''' markers and True shows them again. Only outside panels 0 to 2 that are visible are touched.
    ''' </summary>
    Private Sub OptionCheckMarkerOff(ByVal markersVisible As Boolean)
        Dim i As Integer


        For i = 0 To 2
            If Outsidepanel(i).Visible Then
                outsidePic(i).Visible = markersVisible
            End If

        Next i

    End Sub
    ' add new panel types here.  Replaced the top image for each extension
    Private Sub SetBaseFrameInfo(ByVal pnltype As cMIREBEXPanel.PanelTypes, Optional ByVal NewPanel As Boolean = False)
        ' The base frame is always slot 0 and always visible.
        cPanel(0).Index = 0
        cPanel(0).Visible = True

        ' for here we are setting the frame height the same height as the panel because this is a base panel.
        cPanel(0).pHeightTotal = cPanel(0).pHeight
        ' The frame image is set before any dialog, so the picture already matches the chosen type
        ' and height.
        SetExFrameImage(0)

        ' For a new panel with the option window on, the dialog decides the options. Cancel clears
        ' the frame and exits before the heights are set. Otherwise the part number is worked out
        ' directly from type and height with "xx".
        If NewPanel Then
            If ShowOptionWindow Then
                ShowPanelOption(True)
                ' ShowPanelOption already calls SetBaseOptions after a confirmed dialog, so that
                ' call is not repeated here for new panels.
                If Cancel Then ClearFrame() : Exit Sub

                If boolCatalogView Then
                    CatalogView_Panel(0, boolCatalogView, "36", False, False)
                End If
            Else
                cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, cPanel(0).pHeightSTR, "xx", 0)
                AssignPanelPartnumber(0, False)

                If boolCatalogView Then
                    CatalogView_Panel(0, boolCatalogView, "36", False, False)
                End If
            End If
        Else
            ' When loading an existing panel, no dialog is shown. The part number and option
            ' panels are rebuilt from the values already on cPanel(0).
            cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, cPanel(0).pHeightSTR, "xx", 0)
            AssignPanelPartnumber(0, False)
            SetBaseOptions()
        End If

        ' Runs on every path except a cancelled dialog, and passes the base panel's own height.
        SetPanelFrameHeights(0, cPanel(0).pHeight)

    End Sub
    Private Sub SetBaseOptions()
        ' Sliding-door and door frames leave the frame options panel as it was and get no option
        ' labels.
        If cPanel(0).Type = cMIREBEXPanel.PanelTypes.E1118 Or cPanel(0).Type = cMIREBEXPanel.PanelTypes.E1119 Then
            Exit Sub
        End If

        pnlFrameOptions.Visible = True

        With cPanel(0)
            Select Case .Type
                Case cMIREBEXPanel.PanelTypes.E1109
                    If Not .isBareFrame Then
                        ' N hides all power panels. R and J show both JG panels and H shows the H
                        ' inside panel, but these three cases do not hide panels left on by an
                        ' earlier option.
                        Select Case .FramePowerOption
                            Case cMIREBEXPanel.FramePowerOptions.N
                                clearPowerOptionLable()
                            Case cMIREBEXPanel.FramePowerOptions.R, cMIREBEXPanel.FramePowerOptions.J
                                pnlPowerJG_in.Visible = True
                                pnlPowerJG_out.Visible = True
                            Case cMIREBEXPanel.FramePowerOptions.H
                                pnlPowerH_In.Visible = True
                        End Select

                        ' These labels are cleared because they belong to bare frames only.
                        ' SetFrameOptionPartnumber below writes them again in the same way.
                        lblMnorail.Text = ""
                        lblSideCover.Text = ""
                        lblBareFramePower.Text = ""
                    Else

                        clearPowerOptionLable()
                    End If
            End Select

            ' Runs for every type that passes the check at the top, not only E1109.
            SetFrameOptionPartnumber()
        End With

    End Sub
    Private Sub SetFrameOptionPartnumber()

        With cPanel(0) ' base frame
            ' The two branches match line for line. One writes part numbers when
            ' boolViewPartNumber is on, the other writes plain captions. The monorail, side cover
            ' and power labels are filled only for bare frames, and are cleared otherwise.
            If boolViewPartNumber Then
                If .DrawRod Then
                    lblDrawRoad.Text = DrawRodPartnumber(cPanel(0).pHeightSTR)
                Else
                    lblDrawRoad.Text = ""
                End If

                If .isBareFrame Then
                    'code for monorail here
                    If .Monorail Then
                        ' Each bare-frame part number is looked up with "xx", the same argument
                        ' passed to the panel and top-trim lookups.
                        lblMnorail.Text = MonorailPartnumber("xx")
                    Else
                        lblMnorail.Text = ""
                    End If

                    'code for sidecovert here
                    If .SideCover <> cMIREBEXPanel.SideCovers.None Then
                        lblSideCover.Text = SideCoverPartnumber("xx")
                    Else
                        lblSideCover.Text = ""
                    End If

                    'code for bare frame power options here
                    If .BareFramePowerOption <> cMIREBEXPanel.BareFramePowerOptions.N Then
                        lblBareFramePower.Text = BareFramePowerPartnumber("xx")
                    Else
                        lblBareFramePower.Text = ""
                    End If

                Else

                    lblMnorail.Text = ""
                    lblSideCover.Text = ""
                    lblBareFramePower.Text = ""

                End If
            Else
                If .DrawRod Then
                    lblDrawRoad.Text = "Draw Rod"
                Else
                    lblDrawRoad.Text = ""
                End If

                If .isBareFrame Then
                    'code for monorail here
                    If .Monorail Then
                        lblMnorail.Text = "Monorail"
                    Else
                        lblMnorail.Text = ""
                    End If

                    'code for sidecovert here
                    If .SideCover <> cMIREBEXPanel.SideCovers.None Then
                        lblSideCover.Text = "Side Cover"
                    Else
                        lblSideCover.Text = ""
                    End If

                    'code for bare frame power options here
                    If .BareFramePowerOption <> cMIREBEXPanel.BareFramePowerOptions.N Then
                        lblBareFramePower.Text = "Power Option"
                    Else
                        lblBareFramePower.Text = ""
                    End If

                Else
                    lblMnorail.Text = ""
                    lblSideCover.Text = ""
                    lblBareFramePower.Text = ""
                End If


            End If
        End With

    End Sub
    ''' <summary>
    ''' Hides all five power option panels, including the R panels that SetBaseOptions never shows.
    ''' </summary>
    Private Sub clearPowerOptionLable()
        pnlPowerH_In.Visible = False
        pnlPowerJG_in.Visible = False
        pnlPowerJG_out.Visible = False
        pnlPowerR_in.Visible = False
        pnpPowerR_Out.Visible = False

    End Sub

    Private Sub ShowPanelOption(Optional ByVal isNew As Boolean = False)
        Dim cfrm As New frmPanelOptions

        ' TopMost is dropped while the modal dialog is open, so the dialog cannot be hidden behind
        ' this form. It is then restored from the saved setting.
        TopMost = False
        cfrm.ShowDialog()

        If boolAlwaysOnTop Then
            TopMost = True
        Else
            TopMost = False
        End If

        ' The form-level Cancel flag is read after the dialog returns. Only a confirmed dialog
        ' updates the panel and top cap part numbers and rebuilds the options.
        If Not Cancel Then
            cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, cPanel(0).pHeightSTR, "xx", 0)
            AssignPanelPartnumber(0, False)

            cPanel(0).TopCapPartnumber = FindPartNumber_TopTrim("xx")
            AssignPanelPartnumber(0, True)

            ' Catalog images are refreshed here only when editing an existing panel.
            ' SetBaseFrameInfo draws them for new panels, with both trailing flags False.
            If Not isNew Then
                If boolCatalogView Then
                    CatalogView_Panel(0, boolCatalogView, "36", True, False)

                    ' The top cap image is drawn only when a cap is chosen ("N" means none) and a
                    ' part number was found. Otherwise the cap panel is hidden.
                    If cPanel(0).TopCap <> "N" And cPanel(0).TopCapPartnumber <> "" Then
                        CatalogView_Panel(0, boolCatalogView, "36", True, True)
                    Else
                        pnlTopCap.Visible = False
                    End If
                End If
            End If

            SetBaseOptions()
        End If
    End Sub
 End Class
