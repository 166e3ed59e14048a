''' <summary>
''' One frame of the panel type: cPanel(0) is the base frame, cPanel(1) and cPanel(2) the stacking
''' add-ons. Enum member names are the part-number codes (read through ToString); their values are
''' what the .pty file stores.
''' </summary>
Public Class cMIREBEXPanel
    Enum PanelTypes
        E_NA = 0
        E1103 = 1103
        E1109 = 1109
        E1112 = 1112
        E1116 = 1116
        E1118 = 1118
        E1119 = 1119
    End Enum
    ''' <summary>
    ''' Twice the height in inches, like the tile heights, so 232 stands for 116".
    ''' </summary>
    Enum PanelHeights
        PH_0 = 0
        PH_16 = 32
        PH_30 = 60
        PH_38 = 76
        PH_46 = 92
        PH_54 = 108
        PH_62 = 124
        PH_70 = 140
        PH_86 = 172
    End Enum
    Enum FramePowerOptions
        N = 0
        G = 1
        H = 2
        J = 3
        R = 4
    End Enum
    Enum FrameTopCapMaterials
        N = 0
        A = 1
        B = 2
        S = 3
        W = 4
    End Enum
    Enum TopCaps
        E1260 = 1260
    End Enum
    Enum SideCovers
        None = 0
        E1263 = 1263
        E1264 = 1264
    End Enum
    Enum SideCoverReceptacles
        N = 0
        J = 1
        R = 2
    End Enum
    Enum BareFramePowerOptions
        N = 0
        E1311 = 1311
        E1343 = 1343
        E1354 = 1354
        E1357 = 1357
        E1358 = 1358
    End Enum
    Enum BareFramePowerE1311Sections
        N = 0
        A = 1
        B = 2
        BI = 3
        C = 4
        CI = 5
        CS = 6
        D = 7
        DN = 8
    End Enum
    Enum BareFramePowerE1354Sections
        N = 0
        E = 1
        E1 = 2
        E2 = 3
    End Enum
    Enum DoorLeverLock
        N = 0
        O = 1
        W = 2
    End Enum
    Enum DoorLeverBevel
        N = 0
        R = 1
        S = 2
    End Enum
    Enum SlidingDoorMaterials
        A = 0
        F = 1
    End Enum

    Public Property Type As PanelTypes = PanelTypes.E_NA
    Public Property pHeight As PanelHeights = PanelHeights.PH_0
    Public Property pHeightTotal As PanelHeights = PanelHeights.PH_0
    Public Property Index As Integer
    Public Property Visible As Boolean
    Public Property isBareFrame As Boolean
    Public Property DrawRod As Boolean
    Public Property Monorail As Boolean
    Public Property Complete As Boolean
    Public Property TopTrimOptionComplete As Boolean
    Public Property DoorSwingRight As Boolean
    Public Property PartNumber As String = ""
    Public Property TopCapPartnumber As String = ""
    Public Property TypeDescription As String = ""
    ''' <summary>"N" for no top cap, else the top cap code (E1260).</summary>
    Public Property TopCap As String = "N"

    Public Property FrameTopCapMaterial As FrameTopCapMaterials
    Public Property FramePowerOption As FramePowerOptions
    Public Property SideCover As SideCovers
    Public Property SidecoverReceptacle As SideCoverReceptacles
    Public Property BareFramePowerOption As BareFramePowerOptions
    Public Property E1311PowerSection As BareFramePowerE1311Sections
    Public Property E1354PowerSection As BareFramePowerE1354Sections
    Public Property SlidingDoorMaterial As SlidingDoorMaterials
    Public Property DoorLock As DoorLeverLock
    Public Property DoorBevel As DoorLeverBevel

    ' Option data from the catalog, 1-based (group, option); fields so that ReDim reaches them.
    Public sifData As PBComm.cSifDataStructure.SifData
    Public TopTrimOption As PBComm.cSifDataStructure.SifData
    Public FrameON_Counter As Integer
    Public TopTrimON_Counter As Integer
    Public GTable_Counter As Integer
    Public TopTrim_Gtable_Counter As Integer
    Public FrameON_Level() As Integer
    Public TopTrimON_Level() As Integer
    Public Property FrameOptions As String = ""
    Public Property FrameOptionDescriptions As String = ""
    Public Property TopTrimOptions As String = ""
    Public Property TopTrimOptiondescriptions As String = ""

    ''' <summary>Number of stacking frames on this (base) frame, 0 to 2.</summary>
    Public Property StackOnCount As Integer

    ReadOnly Property pHeightSTR As String
        Get
            Return ConvertPanelHeight_PH_STR(pHeight)
        End Get
    End Property
    ReadOnly Property pHeightTotalSTR As String
        Get
            Return CStr(CInt(pHeightTotal) \ 2)
        End Get
    End Property
    ReadOnly Property DoorSwing As String
        Get
            Return If(DoorSwingRight, "R", "L")
        End Get
    End Property

    ''' <summary>
    ''' Adds a stacking frame of height h and type t on top: the count goes up and cPanel(count)
    ''' becomes that frame; the total height grows by h.
    ''' </summary>
    Public Sub Stacking_Add(ByVal h As PanelHeights, ByVal t As PanelTypes)
        StackOnCount += 1
        With cPanel(StackOnCount)
            .Type = t
            .pHeight = h
            .pHeightTotal = h
            .Visible = True
        End With
        pHeightTotal = CType(pHeightTotal + h, PanelHeights)
    End Sub

    ''' <summary>Sum of the stacking frames' heights in inches, e.g. "16" or "32".</summary>
    Public Function TotalStackHeight() As String
        Dim total As Integer
        For i As Integer = 1 To StackOnCount
            total += CInt(Val(cPanel(i).pHeightSTR))
        Next
        Return CStr(total)
    End Function
End Class
