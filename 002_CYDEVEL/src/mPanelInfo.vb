' Converts panel heights and panel types between enums and text, and builds part numbers for a
' panel and its accessories from the shared cPanel array. A part number is a code, a dot, then
' width or height digits and option suffixes; enum values contribute their member names through
' ToString. FindPartNumber_Panel uses the panel at the index it is given, while the E1109 label
' and the accessory builders always read cPanel(0), so that entry must exist before they are
' called. Builders return an empty string when the option is off or not handled.
Imports PBComm.cComm
Imports PBComm.cPanelBuilder
Module mPanelInfo
    '---PanelInfo Module
    ' # Common Panel Information
    Public TotalHeight As cMIREBEXPanel.PanelHeights '--used to determine the total panel height( Panel Balance Program)
    Public TotalHeightSTR As String
    Public Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cMIREBEXPanel.PanelHeights) As String
        ' Assigning the function name sets the fallback: an enum value with no Case below returns
        ' "0".
        ConvertPanelHeight_PH_STR = "0" '--default
        Select Case PanelHeight
            Case cMIREBEXPanel.PanelHeights.PH_0
                Return "0"
            Case cMIREBEXPanel.PanelHeights.PH_16
                Return "16"
            Case cMIREBEXPanel.PanelHeights.PH_30
                Return "30"
            Case cMIREBEXPanel.PanelHeights.PH_38
                Return "38"
            Case cMIREBEXPanel.PanelHeights.PH_46
                Return "46"
            Case cMIREBEXPanel.PanelHeights.PH_54
                Return "54"
            Case cMIREBEXPanel.PanelHeights.PH_62
                Return "62"
            Case cMIREBEXPanel.PanelHeights.PH_70
                Return "70"
            Case cMIREBEXPanel.PanelHeights.PH_86
                Return "86"
        End Select
    End Function
    ''' <summary>
    ''' Matches exact text against the listed heights. Anything else, such as " 30" or "30.0", maps
    ''' to PH_0, so unrecognized text cannot be told apart from a real zero height. Round trip: "38"
    ''' becomes PH_38, which converts back to "38".
    ''' </summary>
    Public Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String) As cMIREBEXPanel.PanelHeights
        Select Case PanelHeight
            Case "0"
                Return cMIREBEXPanel.PanelHeights.PH_0
            Case "16"
                Return cMIREBEXPanel.PanelHeights.PH_16
            Case "30"
                Return cMIREBEXPanel.PanelHeights.PH_30
            Case "38"
                Return cMIREBEXPanel.PanelHeights.PH_38
            Case "46"
                Return cMIREBEXPanel.PanelHeights.PH_46
            Case "54"
                Return cMIREBEXPanel.PanelHeights.PH_54
            Case "62"
                Return cMIREBEXPanel.PanelHeights.PH_62
            Case "70"
                Return cMIREBEXPanel.PanelHeights.PH_70
            Case "86"
                Return cMIREBEXPanel.PanelHeights.PH_86
            Case Else
                Return cMIREBEXPanel.PanelHeights.PH_0
        End Select
    End Function
    Public Function FindPartNumber_Panel(ByVal TheFrameType As cMIREBEXPanel.PanelTypes, ByVal TheHeight As String, ByVal TheWidth As String, ByVal Index As Integer) As String
        Dim Screen As cMIREBEXPanel = cPanel(Index)
        ' Switches on the stored panel's Type and pastes TheHeight and TheWidth in as given. E1103
        ' with height "46" and width "30" gives "E1103.4630" followed by the FramePowerOption
        ' name, while a bare E1109 ends in "X" instead.
        Select Case Screen.Type
            Case cMIREBEXPanel.PanelTypes.E1103
                Return Screen.Type.ToString & "." & TheHeight & TheWidth & cPanel(Index).FramePowerOption.ToString
            Case cMIREBEXPanel.PanelTypes.E1109
                If cPanel(Index).isBareFrame = True Then
                    Return Screen.Type.ToString & "." & TheHeight & TheWidth & "X"
                Else
                    Return Screen.Type.ToString & "." & TheHeight & TheWidth & cPanel(Index).FramePowerOption.ToString
                End If
            Case cMIREBEXPanel.PanelTypes.E1112
                ' E1112 uses the width only, and E1119 uses the width plus door swing, lock and
                ' bevel, with no height.
                Return Screen.Type.ToString & "." & TheWidth
            Case cMIREBEXPanel.PanelTypes.E1116
                Return Screen.Type.ToString & "." & TheHeight & TheWidth & cPanel(Index).FramePowerOption.ToString
            Case cMIREBEXPanel.PanelTypes.E1118
                Return Screen.Type.ToString & "." & TheHeight & TheWidth & Screen.SlidingDoorMaterial.ToString
            Case cMIREBEXPanel.PanelTypes.E1119  ' fype 14 frames
                Return Screen.Type.ToString & "." & TheWidth & Screen.DoorSwing & Screen.DoorLock.ToString & Screen.DoorBevel.ToString
            ' Other types show a message and return an empty string, so callers get no exception
            ' for an unhandled type.
            Case Else
                '--9/27/2007 temp fix
                MsgBox("Part number not found.")
                Return ""
        End Select


    End Function
    ''' <summary>
    ''' The label describes a frame of type pt. E1109 reads "Bare Frame" or "Frame" depending on isBareFrame.
    ''' </summary>
    Public Function ConvertPanelTypes_PT_STR(ByVal pt As cMIREBEXPanel.PanelTypes) As String

        ' The E1109 text depends on cPanel(0).isBareFrame alone. E_NA and any unlisted type give
        ' an empty string.
        Select Case pt
            Case cMIREBEXPanel.PanelTypes.E_NA   '--E_NA
                Return ""
            Case cMIREBEXPanel.PanelTypes.E1109   '--E1109
                If cPanel(0).isBareFrame Then  '--03/09/2010
                    Return "Bare Frame"
                Else
                    Return "Frame"
                End If
            Case cMIREBEXPanel.PanelTypes.E1103    '--E1103
                Return "Frame, Grooved"
            Case cMIREBEXPanel.PanelTypes.E1116    '--E1116
                Return "Frame, Trans. Work Surface"
            Case cMIREBEXPanel.PanelTypes.E1112   '--E1112
                Return "Stacking Frame"
            Case cMIREBEXPanel.PanelTypes.E1119  ' new type door frame
                Return "Door Frame"
            Case cMIREBEXPanel.PanelTypes.E1118  ' new type privacy door
                Return "Privacy Door"
            Case Else
                Return ""
        End Select
    End Function
    Public Function ConvertPanelType_STR_PT(ByVal PanelType As Integer) As cMIREBEXPanel.PanelTypes
        ' Despite its name, this takes an Integer. IsDefined accepts only declared member values,
        ' so an undefined code shows a message and comes back as E_NA.
        If Not [Enum].IsDefined(GetType(cMIREBEXPanel.PanelTypes), PanelType) Then '--6/8/2012
            MsgBox(CStr(PanelType) & " is not defined.")
            Return cMIREBEXPanel.PanelTypes.E_NA
        Else
            Return CType(PanelType, cMIREBEXPanel.PanelTypes)
        End If
    End Function

    ' # Panel specific information
    ' Build a top trim part number
    Public Function FindPartNumber_TopTrim(ByVal theWidth As String) As String
        ' A TopCap of "N" gives an empty part number; otherwise the result is TopCap, a dot, the
        ' width and the top-cap material name.
        If cPanel(0).TopCap = "N" Then
            Return ""
        Else
            Return cPanel(0).TopCap & "." & theWidth & cPanel(0).FrameTopCapMaterial.ToString
        End If

    End Function
    '--Input location returns a PanelLocation enum value
    '--enum should not be trusted
    Public Function ConvertLocation_STR_PL(ByVal PanelLocation As String) As DragButton.PBDragButton.PanelLocations
        ' UCase makes the words case-insensitive. "2" and "1" are accepted as well, and anything
        ' else gives None.
        Select Case UCase(PanelLocation)
            Case "INSIDE", "2"
                Return DragButton.PBDragButton.PanelLocations.Inside    '--3/26/2009
            Case "OUTSIDE", "1"
                Return DragButton.PBDragButton.PanelLocations.Outside   '--3/26/2009
            Case Else
                Return DragButton.PBDragButton.PanelLocations.None
        End Select
    End Function
    '--v3.2.3.2000
    Public Function DrawRodPartnumber(ByVal w As String) As String
        ' Joins the fixed code E1120 to w with a dot when the first panel has DrawRod set, and
        ' returns an empty string otherwise. MonorailPartnumber below follows the same pattern
        ' with E1267.
        If cPanel(0).DrawRod Then
            Return "E1120" & "." & w
            '--4/16/2010 Bug fix_drawer rod
        Else
            Return ""
        End If
    End Function
    Public Function MonorailPartnumber(ByVal w As String) As String
        If cPanel(0).Monorail Then
            Return "E1267" & "." & w
            '--4/19/2010 Bug fix_Monorail part number
        Else
            Return ""
        End If
    End Function
    Public Function SideCoverPartnumber(ByVal w As String) As String
        ' Any side cover other than None gives the cover name, a dot, w and the receptacle name.
        If cPanel(0).SideCover <> cMIREBEXPanel.SideCovers.None Then
            Return cPanel(0).SideCover.ToString & "." & w & cPanel(0).SidecoverReceptacle.ToString
        Else
            Return ""
        End If
    End Function
    Public Function BareFramePowerPartnumber(ByVal w As String) As String
        ' Each power option builds a different suffix. With w = "30", E1357 gives "E1357.30E";
        ' E1358 always gives "E1358.36" whatever w is; and E1311 uses its power section without w.
        ' Other options return an empty string.
        Select Case cPanel(0).BareFramePowerOption
            Case cMIREBEXPanel.BareFramePowerOptions.E1311
                Return cPanel(0).BareFramePowerOption.ToString & "." & cPanel(0).E1311PowerSection.ToString
            Case cMIREBEXPanel.BareFramePowerOptions.E1354
                Return cPanel(0).BareFramePowerOption.ToString & "." & w & cPanel(0).E1354PowerSection.ToString
            Case cMIREBEXPanel.BareFramePowerOptions.E1357
                Return cPanel(0).BareFramePowerOption.ToString & "." & w & "E"
            Case cMIREBEXPanel.BareFramePowerOptions.E1358
                Return cPanel(0).BareFramePowerOption.ToString & "." & "36"
            Case Else
                Return ""

        End Select
    End Function


End Module
