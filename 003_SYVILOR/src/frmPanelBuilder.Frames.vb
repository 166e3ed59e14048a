Imports SYVILOR.cCanvasPanel

''' <summary>
''' The frame palette: the base frame or privacy door (panel 0), the add-ons stacked on it
''' (stacking frames and windows, top and upmount screens, panels 1 to 3), their dialogs and the
''' frame menus' methods.
''' </summary>
Partial Public Class frmPanelBuilder

    ' Base frame heights by the Tag of Ex_BaseFrame_P_0 to 6.
    Private ReadOnly BaseFrameHeights() As PanelHeights = {PanelHeights.PH_35, PanelHeights.PH_42, PanelHeights.PH_46, PanelHeights.PH_53, PanelHeights.PH_57, PanelHeights.PH_68, PanelHeights.PH_79}
    ' The add-on palette by Tag (1 to 8, as in Ex_AddFrame): type, height, palette picture and
    ' the picture drawn in the design panel.
    Private ReadOnly AddOnTypes() As PanelTypes = {PanelTypes.FT_NA, PanelTypes.FT111, PanelTypes.FT111, PanelTypes.FT187, PanelTypes.FT187, PanelTypes.FT114, PanelTypes.FT114, PanelTypes.FT114, PanelTypes.FT113}
    Private ReadOnly AddOnHeights() As PanelHeights = {PanelHeights.PH_0, PanelHeights.PH_11, PanelHeights.PH_22, PanelHeights.PH_11, PanelHeights.PH_22, PanelHeights.PH_7, PanelHeights.PH_11, PanelHeights.PH_15, PanelHeights.PH_11}
    Private ReadOnly AddOnImages() As String = {"", "StackingFrame11", "StackingFrame22", "window11", "window22", "TopScree7", "TopScree11", "TopScree15", "UpScreen11"}
    Private ReadOnly AddOnBackgrounds() As String = {"PanelFrame", "PanelFrame", "PanelFrame", "stackingWindow11", "stackingWindow22", "TopScreen7", "TopScreen11", "TopScreen15", "UpmountScreen11"}
    ' Inches: the max height line that pnlDesign_Paint draws.
    Private Const MaxTotalHeight As Integer = 110

#Region "Base frames and privacy doors"
    Private Sub Ex_BaseFrame_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Ex_BaseFrame_P_0.MouseDown, Ex_BaseFrame_P_1.MouseDown, Ex_BaseFrame_P_2.MouseDown, Ex_BaseFrame_P_3.MouseDown, Ex_BaseFrame_P_4.MouseDown, Ex_BaseFrame_P_5.MouseDown, Ex_BaseFrame_P_6.MouseDown
        If e.Button <> MouseButtons.Left Or RunCatalog Then Exit Sub
        PlaceBaseFrame(PanelTypes.FT110, BaseFrameHeights(cmm.ConvertStrToInt(CType(sender, Control).Tag.ToString)), PrivacyDoorType.N)
    End Sub

    ''' <summary>
    ''' Tags 1 and 2 are the A doors, 3 and 4 the F doors; odd tags are 57 high, even ones 68.
    ''' </summary>
    Private Sub Ex_Door_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Ex_Door57.MouseDown, Ex_Door68.MouseDown, Ex_DoorF57.MouseDown, Ex_DoorF68.MouseDown
        If e.Button <> MouseButtons.Left Or RunCatalog Then Exit Sub
        Dim tag As Integer = cmm.ConvertStrToInt(CType(sender, Control).Tag.ToString)
        PlaceBaseFrame(PanelTypes.FT118, If(tag Mod 2 = 1, PanelHeights.PH_57, PanelHeights.PH_68), If(tag <= 2, PrivacyDoorType.A, PrivacyDoorType.F))
    End Sub

    Private Sub Ex_BaseFrame_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Ex_BaseFrame_P_0.MouseMove, Ex_BaseFrame_P_1.MouseMove, Ex_BaseFrame_P_2.MouseMove, Ex_BaseFrame_P_3.MouseMove, Ex_BaseFrame_P_4.MouseMove, Ex_BaseFrame_P_5.MouseMove, Ex_BaseFrame_P_6.MouseMove, Ex_Door57.MouseMove, Ex_Door68.MouseMove
        If cPanel(0).Visible Then
            Status_Text_Icon("Click to replace the frame; its tiles and add-ons are removed.", My.Resources.Button_Green)
        Else
            Status_Text_Icon("Click to place this frame.", My.Resources.Button_Green)
        End If
    End Sub

    Private Sub Ex_Frame_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Ex_BaseFrame_P_0.MouseLeave, Ex_BaseFrame_P_1.MouseLeave, Ex_BaseFrame_P_2.MouseLeave, Ex_BaseFrame_P_3.MouseLeave, Ex_BaseFrame_P_4.MouseLeave, Ex_BaseFrame_P_5.MouseLeave, Ex_BaseFrame_P_6.MouseLeave, Ex_Door57.MouseLeave, Ex_Door68.MouseLeave, Ex_StackingFrame_1.MouseLeave, Ex_StackingFrame_2.MouseLeave, Ex_StackingWindow1.MouseLeave, Ex_StackingWindow2.MouseLeave, Ex_TopScreen0.MouseLeave, Ex_TopScreen1.MouseLeave, Ex_TopScreen2.MouseLeave, Ex_UPScreen1.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub

    Private Sub pnlType_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles pnlType.MouseHover
        selectedPanelIndex = 0
    End Sub

    ''' <summary>
    ''' A frame already placed goes first, with its tiles and add-ons.
    ''' </summary>
    Private Sub PlaceBaseFrame(ByVal frameType As PanelTypes, ByVal height As PanelHeights, ByVal door As PrivacyDoorType)
        If cPanel(0).Visible Then
            ClearAllTiles()
            RemoveAllAddOns()
            ClearFrameOptions(True, True)
            ClearExFrameImage()
        End If
        cPanel(0).pHeight = height
        cPanel(0).pDoorType = door
        ' A privacy door has no top cap.
        If door <> PrivacyDoorType.N Then cPanel(0).frameTopCap = FrameTopCaps.N
        SetBaseFrameInfo(frameType, True)
    End Sub

    ''' <summary>
    ''' Shows panel 0 as a frame of type frameType at the height already set. A new frame asks for
    ''' its options (Cancel takes it off again); a frame read back keeps those it has.
    ''' </summary>
    Private Sub SetBaseFrameInfo(ByVal frameType As PanelTypes, Optional ByVal NewPanel As Boolean = False)
        With cPanel(0)
            .Index = 0
            .Type = frameType
            .Visible = True
        End With
        Stack_Ok = frameType <> PanelTypes.FT118
        SetExFrameImage(0)
        SetPanelFrameHeights()
        pnlType.Visible = True

        If NewPanel Then
            ShowPanelOption(True, False, False)
            If Cancel Then
                Cancel = False
                ClearFrame()
                Exit Sub
            End If
            CatalogView_Frame(0)
            typeChanged = True
        Else
            SetBaseFramePartnumbers()
        End If
    End Sub

    ''' <summary>
    ''' The options of the base frame: frmPrivacyDoorOptions for a privacy door, else
    ''' frmBaseFrameOptions (base type and top cap). On OK the part numbers of the frame and its
    ''' top trim follow the choices; on Cancel nothing changes and Cancel stays set for the
    ''' caller. A new frame leaves the catalog view to its caller; else it opens on the top trim
    ''' (topcap) or the frame, keeping the options chosen before when editOption.
    ''' </summary>
    Private Sub ShowPanelOption(ByVal isNew As Boolean, ByVal topcap As Boolean, ByVal editOption As Boolean)
        If Not cPanel(0).Visible Then Exit Sub
        Dim dlg As Form
        If cPanel(0).Type = PanelTypes.FT118 Then
            dlg = New frmPrivacyDoorOptions
        Else
            dlg = New frmBaseFrameOptions
        End If
        TopMost = False
        dlg.ShowDialog()
        TopMost = boolAlwaysOnTop
        If Cancel Then Exit Sub

        ClearExFrameImage()
        SetExFrameImage(0)
        SetBaseFramePartnumbers()
        typeChanged = True
        If Not isNew And boolCatalogView Then CatalogView_Panel(0, True, "36", editOption, topcap)
    End Sub

    ''' <summary>
    ''' Shows the part number of frame index on its label when part numbers are on, else its kind
    ''' and height; topcap does the same for the top trim of the base frame, which shows only
    ''' while it has a part number.
    ''' </summary>
    Private Sub AssignPanelPartnumber(ByVal index As Integer, ByVal topcap As Boolean)
        If topcap Then
            With cPanel(0)
                lblTopcap.Text = If(boolViewPartNumber, .TopTrimPartNumber, .frameTopCap.ToString)
                ' A screen on top of the stack takes the place of the top trim.
                Dim top As PanelTypes = cPanel(.StackOnCount).Type
                Dim shown As Boolean = .Visible And .TopTrimPartNumber <> "" And top <> PanelTypes.FT113 And top <> PanelTypes.FT114
                pnlTopCap.Visible = shown
                lblTopcap.Visible = shown
                OutSideTopcap.Visible = shown
                InsideTopcap.Visible = shown
            End With
        ElseIf boolViewPartNumber Then
            lblpanelout(index).Text = cPanel(index).PartNumber
        Else
            lblpanelout(index).Text = ConvertPanelTypes_PT_STR(cPanel(index).Type) & " " & cPanel(index).pHeightSTR
        End If
    End Sub

    ''' <summary>
    ''' Marks the palette picture of frame index as in use and draws the frame in the design panel.
    ''' Add-on palette pictures follow their counts (SetAddOnNumbers).
    ''' </summary>
    Private Sub SetExFrameImage(ByVal index As Integer)
        With cPanel(index)
            Dim h As String = .pHeightSTR
            Dim outside As String = AddOnBackgrounds(AddOnTag(index))
            Dim inside As String = outside
            Select Case .Type
                Case PanelTypes.FT110
                    Ex_PBaseFrame(Array.IndexOf(BaseFrameHeights, .pHeight)).Image = ResourceImage("BaseFrame" & h & "a")
                Case PanelTypes.FT118
                    Dim door As PictureBox
                    If .pDoorType = PrivacyDoorType.F Then
                        door = If(h = "57", Ex_DoorF57, Ex_DoorF68)
                        outside = "SlidingOutFabric" & h : inside = "SlidingInFabric" & h
                    Else
                        door = If(h = "57", Ex_Door57, Ex_Door68)
                        outside = "SlidingOutClear" & h : inside = "SlidingInClear" & h
                    End If
                    door.Image = ResourceImage("SlidingDoor" & h & "a")
            End Select
            Outsidepanel(index).BackgroundImage = ResourceImage(outside)
            Insidepanel(index).BackgroundImage = ResourceImage(inside)
        End With
    End Sub

    ''' <summary>
    ''' The part numbers of the base frame and its top trim, from its kind, height and options, on
    ''' their labels.
    ''' </summary>
    Private Sub SetBaseFramePartnumbers()
        cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, cPanel(0).pHeightSTR, "xx", 0)
        AssignPanelPartnumber(0, False)
        cPanel(0).TopTrimPartNumber = TopTrimPartnumber()
        AssignPanelPartnumber(0, True)
    End Sub

    ''' <summary>
    ''' A privacy door has no top trim, and a continuous one is placed by hand in the drawing.
    ''' </summary>
    Private Function TopTrimPartnumber() As String
        If cPanel(0).Type = PanelTypes.FT118 Or cPanel(0).frameTopCap = FrameTopCaps.Continuous Then Return ""
        Return FindPartNumber_TopTrim("xx")
    End Function

    Private Function ResourceImage(ByVal name As String) As Image
        Return CType(My.Resources.ResourceManager.GetObject(name, My.Resources.Culture), Image)
    End Function

    ''' <summary>
    ''' Lays the frames out in the design panel at two pixels an inch, the top add-on first, below
    ''' the top trim band. A base frame's height takes in the 5" raceway below it; a privacy door
    ''' has none. The floor lies 220 pixels (110") below the max height line that pnlDesign_Paint
    ''' draws at 86, so the panel grows upward. The height labels and tile levels follow.
    ''' </summary>
    Private Sub SetPanelFrameHeights()
        Const topBand As Integer = 18   ' top cap label and trim
        Const floor As Integer = 86 + 2 * MaxTotalHeight
        Dim raceway As Integer = If(cPanel(0).Type = PanelTypes.FT118, 0, 10)
        Dim total As Integer = 0
        For i As Integer = 0 To cPanel(0).StackOnCount
            total += CInt(cPanel(i).pHeight)
        Next
        pnlType.Height = topBand + total + lblOutside.Height + 4
        pnlType.Top = floor - topBand - total

        Dim y As Integer = topBand
        For i As Integer = 3 To 0 Step -1
            Dim shown As Boolean = i <= cPanel(0).StackOnCount And cPanel(i).Visible
            Outsidepanel(i).Visible = shown
            Insidepanel(i).Visible = shown
            pnlLabel(i).Visible = shown
            If shown Then
                Dim h As Integer = CInt(cPanel(i).pHeight) - If(i = 0, raceway, 0)
                Outsidepanel(i).SetBounds(Outsidepanel(i).Left, y, Outsidepanel(i).Width, h)
                Insidepanel(i).SetBounds(Insidepanel(i).Left, y, Insidepanel(i).Width, h)
                pnlLabel(i).Top = y + (h - pnlLabel(i).Height) \ 2
                y += h
            End If
        Next
        OutsidePanel_raceway.Visible = raceway > 0
        InsidePanel_raceway.Visible = raceway > 0
        OutsidePanel_raceway.SetBounds(OutsidePanel_raceway.Left, y, OutsidePanel_raceway.Width, raceway)
        InsidePanel_raceway.SetBounds(InsidePanel_raceway.Left, y, InsidePanel_raceway.Width, raceway)
        lblOutside.Top = y + raceway + 2
        lblInside.Top = y + raceway + 2

        lblBaseHeight.Text = cPanel(0).pHeightSTR
        lblAddOnHeight.Text = CStr(cPanel(0).TotalStackHeight())
        lblTotalHeight.Text = cPanel(0).pHeightTotalSTR
        lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        SetupPanelLevel()
        pnlDesign.Invalidate()
    End Sub

    Private Sub ClearTileLevel()
        Tile_Level0 = 0
        Tile_Level1 = 0
        Tile_Level2 = 0
        Tile_Level3 = 0
        Tile_Level4 = 0
        Tile_Level5 = 0
        Tile_Level6 = 0
        Tile_Level7 = 0
    End Sub

    ''' <summary>
    ''' The catalog view of a frame just placed. With the view off, the frame's options (and the
    ''' base frame's top trim options) are only marked incomplete.
    ''' </summary>
    Private Sub CatalogView_Frame(ByVal index As Integer)
        Cancel = False
        Dim topTrim As Boolean = index = 0 And cPanel(0).TopTrimPartNumber <> ""
        If boolCatalogView Then
            RunCatalog = True
            CatalogView_Panel(index, True, "36", False, False)
            If topTrim Then CatalogView_Panel(0, True, "36", False, True)
            RunCatalog = False
        Else
            IncompleteOptions(index, True, False)
            outsidePic(index).Image = If(cPanel(index).Complete, My.Resources.Complete, My.Resources.Incomplete)
            If topTrim Then IncompleteOptions(0, True, True)
        End If
    End Sub
#End Region

#Region "Add-ons"
    Private Sub Ex_AddOn_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Ex_StackingFrame_1.MouseDown, Ex_StackingFrame_2.MouseDown, Ex_StackingWindow1.MouseDown, Ex_StackingWindow2.MouseDown, Ex_TopScreen0.MouseDown, Ex_TopScreen1.MouseDown, Ex_TopScreen2.MouseDown, Ex_UPScreen1.MouseDown
        If e.Button <> MouseButtons.Left Or RunCatalog Then Exit Sub
        Dim tag As Integer = cmm.ConvertStrToInt(CType(sender, Control).Tag.ToString)
        CheckOkPlaceAddOn(sender, tag)
        If Stack_Ok Then AddOn_Place(tag)
    End Sub

    Private Sub Ex_AddOn_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Ex_StackingFrame_1.MouseMove, Ex_StackingFrame_2.MouseMove, Ex_StackingWindow1.MouseMove, Ex_StackingWindow2.MouseMove, Ex_TopScreen0.MouseMove, Ex_TopScreen1.MouseMove, Ex_TopScreen2.MouseMove, Ex_UPScreen1.MouseMove
        CheckOkPlaceAddOn(sender, cmm.ConvertStrToInt(CType(sender, Control).Tag.ToString))
    End Sub

    ''' <summary>
    ''' Stacks the add-on of palette tag on top; a top or upmount screen asks for its options.
    ''' Cancel in the dialog or in the catalog view takes it back off.
    ''' </summary>
    Private Sub AddOn_Place(ByVal tag As Integer)
        cPanel(0).Stacking_Add(AddOnHeights(tag), AddOnTypes(tag))
        Dim i As Integer = cPanel(0).StackOnCount
        Addon_Added(i)

        Cancel = False
        Dim dlg As Form = Nothing
        If AddOnTypes(tag) = PanelTypes.FT114 Then
            dlg = New frmTopScreen(i, True)
        ElseIf AddOnTypes(tag) = PanelTypes.FT113 Then
            dlg = New frmUpmountScreen(i, True)
        End If
        If dlg IsNot Nothing Then
            TopMost = False
            dlg.ShowDialog()
            dlg.Dispose()
            TopMost = boolAlwaysOnTop
        End If
        If Not Cancel Then
            cPanel(i).PartNumber = FindPartNumber_Panel(cPanel(i).Type, cPanel(i).pHeightSTR, "xx", i)
            AssignPanelPartnumber(i, False)
            CatalogView_Frame(i)
        End If
        If Cancel Then
            Cancel = False
            AddOn_Remove()
        End If
        typeChanged = True
    End Sub

    ''' <summary>
    ''' Shows add-on index (already in cPanel) on top of the stack.
    ''' </summary>
    Private Sub Addon_Added(ByVal index As Integer)
        cPanel(index).PartNumber = FindPartNumber_Panel(cPanel(index).Type, cPanel(index).pHeightSTR, "xx", index)
        SetExFrameImage(index)
        SetPanelFrameHeights()
        AssignPanelPartnumber(index, False)
        AssignPanelPartnumber(0, True)
        SetAddOnNumbers()
    End Sub

    ''' <summary>
    ''' The palette tag of add-on index, 0 for the base frame.
    ''' </summary>
    Private Function AddOnTag(ByVal index As Integer) As Integer
        If index = 0 Then Return 0
        For tag As Integer = 1 To 8
            If AddOnTypes(tag) = cPanel(index).Type And AddOnHeights(tag) = cPanel(index).pHeight Then Return tag
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Counts each kind of add-on on its palette label and marks the pictures of the kinds in use.
    ''' </summary>
    Private Sub SetAddOnNumbers()
        For tag As Integer = 1 To 8
            Dim n As Integer = 0
            For i As Integer = 1 To cPanel(0).StackOnCount
                If AddOnTag(i) = tag Then n += 1
            Next
            lblAddOnNumber(tag).Text = CStr(n)
            Ex_AddFrame(tag).Image = ResourceImage(AddOnImages(tag) & If(n > 0, "a", ""))
        Next
    End Sub

    ''' <summary>
    ''' Whether the add-on of palette tag can go on top of the stack; StackOn_Text says why.
    ''' At most three add-ons; a window or screen tops the stack; the total stays within 110".
    ''' </summary>
    Private Function CheckOkToPlaceAddOn(ByVal tag As Integer) As Boolean
        StackOn_Text = ""
        If Wait Then Return False
        With cPanel(0)
            If Not .Visible Or .Type = PanelTypes.FT_NA Then
                StackOn_Text = "Place a base frame first."
            ElseIf .Type = PanelTypes.FT118 Then
                StackOn_Text = "A privacy door takes no add-on."
            ElseIf .StackOnCount >= 3 Then
                StackOn_Text = "A maximum of 3 add-ons can stack on a frame."
            ElseIf .StackOnCount > 0 AndAlso cPanel(.StackOnCount).Type <> PanelTypes.FT111 Then
                StackOn_Text = "Nothing can stack on a window or a screen."
            ElseIf CInt(.pHeightTotalSTR) + CInt(AddOnHeights(tag)) \ 2 > MaxTotalHeight Then
                StackOn_Text = "The total frame height cannot exceed " & MaxTotalHeight & """."
            Else
                StackOn_Text = "Click to place the add-on on the frame."
                Return True
            End If
        End With
        Return False
    End Function

    Private Sub CheckOkPlaceAddOn(ByVal sender As Object, ByVal tag As Integer)
        Stack_Ok = CheckOkToPlaceAddOn(tag)
        If RunCatalog Then
            DirectCast(sender, Control).Cursor = Cursors.Default
        Else
            DirectCast(sender, Control).Cursor = If(Stack_Ok, Cursors.Hand, cCursors.customCursors(6))
        End If
        Status_Text_Icon(StackOn_Text, If(Stack_Ok, My.Resources.Button_Green, My.Resources.Button_Red))
    End Sub

    ''' <summary>
    ''' Takes the top add-on off, with the tiles placed on it.
    ''' </summary>
    Private Sub AddOn_Remove()
        Dim n As Integer = cPanel(0).StackOnCount
        If n = 0 Then Exit Sub

        For t As Integer = 0 To 18
            If cTile(t).Placed And cTile(t).StackOnLevel = n Then ClearTile(t)
        Next
        With cPanel(n)
            .Type = PanelTypes.FT_NA
            .TypeDescription = ""
            .pHeight = PanelHeights.PH_0
            .PartNumber = ""
            .Visible = False
            .TopCapMaterial = FrameTopCapMaterials.N
            .TopScreenGlassType = FrameTopScreenGlassTypes.N
        End With
        Outsidepanel(n).BackgroundImage = My.Resources.PanelFrame
        Insidepanel(n).BackgroundImage = Outsidepanel(n).BackgroundImage
        cPanel(0).StackOnCount = n - 1

        SetAddOnNumbers()
        SetPanelFrameHeights()
        AssignPanelPartnumber(0, True)
        typeChanged = True
        pnlDesign.Refresh()
    End Sub

    Private Sub RemoveAllAddOns()
        For i As Integer = 1 To cPanel(0).StackOnCount
            AddOn_Remove()
        Next
    End Sub

    ''' <summary>
    ''' The height in inches at which add-on 1, 2 or 3 (the flag set) starts: the base frame and
    ''' the add-ons below it.
    ''' </summary>
    Private Function AddOnIPZ(ByVal first As Boolean, ByVal second As Boolean, ByVal third As Boolean) As String
        Dim level As Integer = If(first, 1, If(second, 2, If(third, 3, 0)))
        Dim z As Integer = 0
        For i As Integer = 0 To level - 1
            z += CInt(cPanel(i).pHeight) \ 2
        Next
        Return CStr(z)
    End Function
#End Region

End Class
