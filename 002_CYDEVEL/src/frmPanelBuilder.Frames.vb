''' <summary>
''' The frame palette, the frames on the design panel (heights, part numbers, hints), the top trim,
''' the panel menus and the design panel's own handlers.
''' </summary>
Partial Public Class frmPanelBuilder

    ''' <summary>Pixels above the frames (top cap label and top cap) and below them (raceway and side labels).</summary>
    Private Const FrameTopBand As Integer = 18
    Private Const FrameBottomBand As Integer = 28

#Region "Frame palette"
    Private Sub Frame_MouseDown(sender As Object, e As MouseEventArgs) Handles Frame30.MouseDown, Frame38.MouseDown, Frame46.MouseDown, Frame54.MouseDown, Frame62.MouseDown, Frame70.MouseDown, Frame86.MouseDown
        PlaceBaseFrame(sender, e, cMIREBEXPanel.PanelTypes.E1109)
    End Sub
    Private Sub BareFrame_MouseDown(sender As Object, e As MouseEventArgs) Handles BareFrame30.MouseDown, BareFrame38.MouseDown, BareFrame46.MouseDown, BareFrame54.MouseDown, BareFrame62.MouseDown, BareFrame70.MouseDown, BareFrame86.MouseDown
        PlaceBaseFrame(sender, e, cMIREBEXPanel.PanelTypes.E1109, True)
    End Sub
    Private Sub frameGrooved_MouseDown(sender As Object, e As MouseEventArgs) Handles frameGrooved30.MouseDown, frameGrooved38.MouseDown, frameGrooved46.MouseDown, frameGrooved54.MouseDown, frameGrooved62.MouseDown, frameGrooved70.MouseDown, frameGrooved86.MouseDown
        PlaceBaseFrame(sender, e, cMIREBEXPanel.PanelTypes.E1103)
    End Sub
    Private Sub frameTrans38_MouseDown(sender As Object, e As MouseEventArgs) Handles frameTrans38.MouseDown
        PlaceBaseFrame(sender, e, cMIREBEXPanel.PanelTypes.E1116)
    End Sub
    Private Sub Sliding_Door_MouseDown(sender As Object, e As MouseEventArgs) Handles Sliding_Door62.MouseDown, Sliding_Door70.MouseDown
        PlaceBaseFrame(sender, e, cMIREBEXPanel.PanelTypes.E1118, False, cMIREBEXPanel.SlidingDoorMaterials.A)
    End Sub
    Private Sub Sliding_DoorF_MouseDown(sender As Object, e As MouseEventArgs) Handles Sliding_DoorF62.MouseDown, Sliding_DoorF70.MouseDown
        PlaceBaseFrame(sender, e, cMIREBEXPanel.PanelTypes.E1118, False, cMIREBEXPanel.SlidingDoorMaterials.F)
    End Sub
    Private Sub DoorFrame_MouseDown(sender As Object, e As MouseEventArgs) Handles DoorFrame.MouseDown
        PlaceBaseFrame(sender, e, cMIREBEXPanel.PanelTypes.E1119)
    End Sub

    Private Sub BaseFrame_MouseMove(sender As Object, e As MouseEventArgs) Handles Frame30.MouseMove, Frame38.MouseMove, Frame46.MouseMove, Frame54.MouseMove, Frame62.MouseMove, Frame70.MouseMove, Frame86.MouseMove,
            BareFrame30.MouseMove, BareFrame38.MouseMove, BareFrame46.MouseMove, BareFrame54.MouseMove, BareFrame62.MouseMove, BareFrame70.MouseMove, BareFrame86.MouseMove,
            frameGrooved30.MouseMove, frameGrooved38.MouseMove, frameGrooved46.MouseMove, frameGrooved54.MouseMove, frameGrooved62.MouseMove, frameGrooved70.MouseMove, frameGrooved86.MouseMove,
            frameTrans38.MouseMove, Sliding_Door62.MouseMove, Sliding_Door70.MouseMove, Sliding_DoorF62.MouseMove, Sliding_DoorF70.MouseMove, DoorFrame.MouseMove
        CheckOkPlaceFrame(sender)
    End Sub

    Private Sub BaseFrame_MouseLeave(sender As Object, e As EventArgs) Handles Frame30.MouseLeave, Frame38.MouseLeave, Frame46.MouseLeave, Frame54.MouseLeave, Frame62.MouseLeave, Frame70.MouseLeave, Frame86.MouseLeave,
            BareFrame30.MouseLeave, BareFrame38.MouseLeave, BareFrame46.MouseLeave, BareFrame54.MouseLeave, BareFrame62.MouseLeave, BareFrame70.MouseLeave, BareFrame86.MouseLeave,
            frameGrooved30.MouseLeave, frameGrooved38.MouseLeave, frameGrooved46.MouseLeave, frameGrooved54.MouseLeave, frameGrooved62.MouseLeave, frameGrooved70.MouseLeave, frameGrooved86.MouseLeave,
            frameTrans38.MouseLeave, Sliding_Door62.MouseLeave, Sliding_Door70.MouseLeave, Sliding_DoorF62.MouseLeave, Sliding_DoorF70.MouseLeave, DoorFrame.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' A base frame goes only on an empty design panel, and not while the catalog is open; New
    ''' clears the panel for another frame. Sets the hint and cursor of sender and returns the answer.
    ''' </summary>
    Private Function CheckOkPlaceFrame(ByVal sender As Object) As Boolean
        Dim ok As Boolean = Not (Wait Or RunCatalog Or cPanel(0).Visible)
        If ok Then
            DirectCast(sender, Control).Cursor = Cursors.Hand
            Status_Text_Icon("Click to place the frame on the design panel.", My.Resources.Button_Green)
        Else
            DirectCast(sender, Control).Cursor = If(RunCatalog, Cursors.Default, cCursors.customCursors(6))
            Status_Text_Icon(If(cPanel(0).Visible, "A frame is already placed. Click New to start another panel type.", ""), My.Resources.Button_Red)
        End If
        Return ok
    End Function

    ''' <summary>
    ''' Places a new base frame of type frameType, its height taken from the picture's Tag, with
    ''' fresh options; SetBaseFrameInfo then gives it its part number (and the option window when
    ''' ShowOptionWindow asks for it).
    ''' </summary>
    Private Sub PlaceBaseFrame(ByVal sender As Object, ByVal e As MouseEventArgs, ByVal frameType As cMIREBEXPanel.PanelTypes,
                               Optional ByVal bare As Boolean = False,
                               Optional ByVal material As cMIREBEXPanel.SlidingDoorMaterials = cMIREBEXPanel.SlidingDoorMaterials.A)
        If e.Button <> MouseButtons.Left OrElse Not CheckOkPlaceFrame(sender) Then Exit Sub
        Try
            cPanel(0) = New cMIREBEXPanel With {.Type = frameType, .isBareFrame = bare, .SlidingDoorMaterial = material,
                .pHeight = ConvertPanelHeight_STR_PH(CStr(DirectCast(sender, Control).Tag))}
            SetBaseFrameInfo(frameType, True)
            ' A part the catalog does not give sets Cancel and leaves the frame with incomplete
            ' options; Cancel is reset so the next add-on is not undone.
            Cancel = False
            If cPanel(0).Visible Then cboTypes.Text = lblTotalHeight.Text
        Catch ex As Exception
            ' Exceptions are shown here instead of escaping the mouse handler.
            MsgBox(ex.ToString(), MsgBoxStyle.Information, "error")
        End Try
    End Sub
#End Region

#Region "Frames on the design panel"
    ''' <summary>
    ''' Frame index takes its height (2 px per inch); the visible frames are stacked from the
    ''' bottom of pnlType, whose bottom edge stays in place, and the height labels, frame type and
    ''' tile levels follow.
    ''' </summary>
    Private Sub SetPanelFrameHeights(ByVal index As Integer, ByVal height As cMIREBEXPanel.PanelHeights)
        Outsidepanel(index).Height = CInt(height)
        Insidepanel(index).Height = CInt(height)
        Select Case cPanel(index).Type
            Case cMIREBEXPanel.PanelTypes.E1116
                Outsidepanel(index).BackgroundImage = My.Resources.PanelFrame_trans
                Insidepanel(index).BackgroundImage = My.Resources.PanelFrame_trans
            Case cMIREBEXPanel.PanelTypes.E1119
                Outsidepanel(index).BackgroundImage = My.Resources.DoorOut
                Insidepanel(index).BackgroundImage = My.Resources.DoorIn
        End Select

        Dim stackHeight As Integer
        For i As Integer = 0 To 2
            Outsidepanel(i).Visible = cPanel(i).Visible
            Insidepanel(i).Visible = cPanel(i).Visible
            pnlLabel(i).Visible = cPanel(i).Visible
            If cPanel(i).Visible Then stackHeight += Outsidepanel(i).Height
        Next
        Dim typeHeight As Integer = FrameTopBand + stackHeight + FrameBottomBand
        pnlType.SetBounds(pnlType.Left, pnlType.Bottom - typeHeight, pnlType.Width, typeHeight)
        ' The frames are anchored to the bottom, so AddOn_Remove only has to shrink pnlType.
        Dim y As Integer = typeHeight - FrameBottomBand
        For i As Integer = 0 To 2
            If cPanel(i).Visible Then
                y -= Outsidepanel(i).Height
                For Each c As Control In {Outsidepanel(i), Insidepanel(i), pnlLabel(i)}
                    c.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
                Next
                Outsidepanel(i).Top = y
                Insidepanel(i).Top = y
                pnlLabel(i).Top = y + (Outsidepanel(i).Height - pnlLabel(i).Height) \ 2
            End If
        Next
        ' The base frame's option labels stand in its bottom band, as designed (Mono doesn't move the
        ' hidden panel by its anchor), and the frame's label above them.
        pnlFrameOptions.Top = typeHeight - pnlFrameOptions.Height - 2
        pnlLabel(0).Top = Math.Min(pnlLabel(0).Top, pnlFrameOptions.Top - pnlLabel(0).Height)
        pnlType.Visible = True

        lblFrameType.Text = ConvertPanelTypes_PT_STR(cPanel(0).Type)
        lblBaseHeight.Text = cPanel(0).pHeightSTR
        lblAddOnHeight.Text = cPanel(0).TotalStackHeight()
        lblTotalHeight.Text = CStr(_comm.ConvertStrToInt(lblBaseHeight.Text) + _comm.ConvertStrToInt(lblAddOnHeight.Text))
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        SetupPanelLevel()
        pnlDesign.Refresh()
    End Sub

    ''' <summary>
    ''' Builds the part number of frame index (or the top cap of panel 0 when topCap) from its type,
    ''' height and options, and shows it on its label when part numbers are on, else the type name.
    ''' An empty slot shows nothing.
    ''' </summary>
    Private Sub AssignPanelPartnumber(ByVal index As Integer, ByVal topCap As Boolean)
        If topCap Then
            With cPanel(0)
                .TopCapPartnumber = FindPartNumber_TopTrim("xx")
                pnlTopCap.Visible = .Visible And .TopCap <> "N"
                OutSideTopcap.Visible = pnlTopCap.Visible
                InsideTopcap.Visible = pnlTopCap.Visible
                lblTopcap.Text = If(boolViewPartNumber, .TopCapPartnumber, If(.TopCap <> "N", "Top Cap", ""))
            End With
        Else
            With cPanel(index)
                If .Type <> cMIREBEXPanel.PanelTypes.E_NA Then .PartNumber = FindPartNumber_Panel(.Type, .pHeightSTR, "xx", index)
                lblpanelout(index).Text = If(boolViewPartNumber, .PartNumber, ConvertPanelTypes_PT_STR(.Type))
            End With
        End If
    End Sub
#End Region

#Region "Panel hover and top trim"
    Private Sub Panel_MouseHover(sender As Object, e As EventArgs) Handles OutsidePanel0.MouseHover, OutsidePanel1.MouseHover, OutsidePanel2.MouseHover, OutsidePanel3.MouseHover,
            InsidePanel0.MouseHover, InsidePanel1.MouseHover, InsidePanel2.MouseHover, InsidePanel3.MouseHover,
            lblPanelOut0.MouseHover, lblPanelOut1.MouseHover, lblPanelOut2.MouseHover, lblPanelOut3.MouseHover
        ' The frame's index is the control's place in its control array (not every one has a Tag); the panel menus act on it.
        selectedPanelIndex = Math.Max(Array.IndexOf(Outsidepanel, sender), Math.Max(Array.IndexOf(Insidepanel, sender), Array.IndexOf(lblpanelout, sender)))
        TopcapOption = False
        If cPanel(selectedPanelIndex) Is Nothing Then Exit Sub
        With cPanel(selectedPanelIndex)
            ShowPanelOptionTip(sender, .PartNumber, .sifData.PD, .FrameON_Counter, .GTable_Counter, .FrameON_Level, .sifData)
            Status_Text_Icon(If(.Complete, "Right click for changing options.", "Option incomplete. Right click for Options."), Nothing)
        End With
    End Sub

    Private Sub lblPanelOut0_MouseDown(sender As Object, e As MouseEventArgs) Handles lblPanelOut0.MouseDown
        ' A click on the base frame's label points the menus back at the frame.
        TopcapOption = False
    End Sub

    Private Sub TopTrim_MouseDown(sender As Object, e As MouseEventArgs) Handles lblTopcap.MouseDown, picTopTrimOption.MouseDown
        ' The menus act on the top trim from here; a left click opens the frame's options at once.
        TopcapOption = True
        If e.Button = MouseButtons.Left Then
            ShowPanelOption()
            TopcapOption = False
        Else
            lblTopcap.ContextMenuStrip = mnuPopupPanel
            picTopTrimOption.ContextMenuStrip = mnuPopupPanel
        End If
    End Sub

    Private Sub TopTrim_MouseHover(sender As Object, e As EventArgs) Handles lblTopcap.MouseHover, picTopTrimOption.MouseHover
        selectedPanelIndex = 0
        With cPanel(0)
            ShowPanelOptionTip(sender, .TopCapPartnumber, .TopTrimOption.PD, .TopTrimON_Counter, .TopTrim_Gtable_Counter, .TopTrimON_Level, .TopTrimOption)
            Status_Text_Icon(If(.TopTrimOptionComplete, "Click for top cap options, right click for the menu.", "Top cap option incomplete. Click for options."), Nothing)
        End With
    End Sub

    Private Sub TopTrim_MouseLeave(sender As Object, e As EventArgs) Handles lblTopcap.MouseLeave, picTopTrimOption.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub

    Private Sub lblTopcap_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTopcap.MouseMove
        Status_Text_Icon("Top cap " & cPanel(0).TopCapPartnumber, Nothing)
    End Sub

    ''' <summary>
    ''' Shows the options chosen (code and description, one a line, under the description PD) as
    ''' the tooltip of sender, titled with the part number; with no option on, the tip is cleared.
    ''' </summary>
    Private Sub ShowPanelOptionTip(ByVal sender As Object, ByVal title As String, ByVal description As String, ByVal onCounter As Integer,
                                   ByVal groups As Integer, ByVal levels() As Integer, ByVal data As PBComm.cSifDataStructure.SifData)
        If onCounter = 0 Then
            SetToolTips(sender, "", "", ToolTipIcon.None)
            Exit Sub
        End If
        Dim tip As String = description & vbCr & vbCr & _comm.OptionsOnToolTip(1, "Option", "Description") &
            "-----------------------------------------------------" & vbCr
        For g As Integer = 1 To groups
            For i As Integer = 1 To levels(g)
                tip &= _comm.OptionsOnToolTip(onCounter, data.ONs(g, i), data.ODs(g, i))
            Next
        Next
        SetToolTips(sender, tip, title, ToolTipIcon.Info)
    End Sub
#End Region

#Region "Panel options and menus"
    Private Sub mnuPanelOptions_Click(sender As Object, e As EventArgs) Handles mnuPanelOptions.Click, mnuCPanel.Click
        ' A sliding door has no options, and there are none before a frame is placed.
        If cPanel(0).Visible And cPanel(0).Type <> cMIREBEXPanel.PanelTypes.E1118 Then ShowPanelOption()
        TopcapOption = False
    End Sub

    Private Sub mnuPopupPanel_Opened(sender As Object, e As EventArgs) Handles mnuPopupPanel.Opened
        ' Opening has set the items by frame type, add-ons and tiles; the frame items also need a frame.
        mnuCPanel.Enabled = mnuCPanel.Enabled And Outsidepanel(0).Visible
        mnuCatalogView_Panel.Enabled = Outsidepanel(0).Visible
        mnuCProperties.Enabled = Outsidepanel(0).Visible
    End Sub

    Private Sub mnuSIFTAG3_Click(sender As Object, e As EventArgs) Handles mnuSIFTAG3.Click
        ' The form stops being topmost while the input box is open, so it cannot cover the box.
        TopMost = False
        Dim tag3 As String = InputBox("Enter the new SIF Tag 3 value below:", "SIF Tag 3 Value", strsifTag3, -1, -1)
        ' An empty answer is also what Cancel gives, so it keeps the value.
        If tag3 <> "" Then
            strsifTag3 = tag3
            If cPanel(0).Visible Then UpdateFrameProperty(0, False)
        End If
        TopMost = boolAlwaysOnTop
    End Sub

    Private Sub picStatusBarColor_MouseMove(sender As Object, e As MouseEventArgs) Handles picStatusBarColor.MouseMove
        ' The colour box is a strip item, not a Control, so the tip goes on the status bar.
        SetToolTips(StatusBar, "Default Fabric Color. Click to change it.", "", ToolTipIcon.None)
    End Sub
#End Region

#Region "Design panel"
    Private Sub pnlDesign_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlDesign.MouseDown
        ' The popup is offered once a frame is shown; set on the right press, it opens on the same click.
        If e.Button = MouseButtons.Right Then pnlDesign.ContextMenuStrip = If(Outsidepanel(0).Visible, mnuPopupPanel, Nothing)
    End Sub

    Private Sub pnlDesign_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlDesign.MouseMove, OutsidePanel_raceway.MouseMove, InsidePanel_raceway.MouseMove
        selectedPanelIndex = 0
        TopcapOption = False
        Status_Text_Icon(If(cPanel(0).Visible, "Right click for Options", "Click a frame on the Frames tab to start a panel type."), Nothing)
    End Sub

    Private Sub pnlDesign_MouseLeave(sender As Object, e As EventArgs) Handles pnlDesign.MouseLeave, OutsidePanel_raceway.MouseLeave, InsidePanel_raceway.MouseLeave
        Cursor = Cursors.Default
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Draws the height marks left of the frames: an arrow over the base frame and raceway with
    ''' the base height, and a tick with the height at the top of each add-on.
    ''' </summary>
    Private Sub pnlDesign_Paint(sender As Object, e As PaintEventArgs) Handles pnlDesign.Paint
        If cPanel Is Nothing OrElse Not cPanel(0).Visible Then Exit Sub
        Using pn As New Pen(Color.DarkBlue, 1), ft As New Font("Arial", 6.75F)
            Dim x As Integer = pnlType.Left - 6
            Dim top As Integer = pnlType.Top + Outsidepanel(0).Top
            Dim bottom As Integer = top + Outsidepanel(0).Height + OutsidePanel_raceway.Height
            With e.Graphics
                .DrawLine(pn, x - 4, top, pnlType.Left, top)
                .DrawLine(pn, x - 4, bottom, pnlType.Left, bottom)
                For i As Integer = 1 To cPanel(0).StackOnCount
                    Dim t As Integer = pnlType.Top + Outsidepanel(i).Top
                    .DrawLine(pn, x - 4, t, pnlType.Left, t)
                    .DrawString(cPanel(i).pHeightSTR & "''", ft, Brushes.DarkBlue, 1, t + 1)
                Next
                .DrawString(cPanel(0).pHeightSTR & "''", ft, Brushes.DarkBlue, 1, (top + bottom) \ 2 - 5)
                pn.StartCap = Drawing2D.LineCap.ArrowAnchor
                pn.EndCap = Drawing2D.LineCap.ArrowAnchor
                .DrawLine(pn, x, top, x, bottom)
            End With
        End Using
    End Sub
#End Region

End Class
