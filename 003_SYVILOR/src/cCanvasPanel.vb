''' <summary>
''' One frame of the panel type: the base frame (index 0) and the panels stacked on it (1 to 3).
''' Enum member names are the part-number codes; their values are stored in .pty files as numbers.
''' </summary>
Public Class cCanvasPanel

    Public Enum PanelTypes
        FT_NA = 0
        NONE = 0
        FT110 = 110 ' base frame
        FT111 = 111 ' stacking frame
        FT113 = 113 ' upmount screen
        FT114 = 114 ' top screen
        FT118 = 118 ' privacy door
        FT187 = 187 ' stacking window
    End Enum

    ''' <summary>
    ''' Each value is the pixel height of the frame, twice the inches in the member name.
    ''' </summary>
    Public Enum PanelHeights
        PH_0 = 0
        PH_7 = 14
        PH_11 = 22
        PH_15 = 30
        PH_22 = 44
        PH_35 = 70
        PH_42 = 84
        PH_46 = 92
        ph_49 = 98
        ph_50 = 100
        PH_53 = 106
        PH_57 = 114
        ph_60 = 120
        PH_61 = 122
        PH_64 = 128
        PH_68 = 136
        ph_72 = 144
        PH_75 = 150
        PH_79 = 158
        PH_83 = 166
        ph_86 = 172
        PH_90 = 180
    End Enum

    Public Enum PanelWidths
        PW_0 = 0
        PW_24 = 24
        PW_30 = 30
        PW_36 = 36
        PW_42 = 42
        PW_48 = 48
    End Enum

    Public Enum BaseTypeOptions
        A
        F
        J
        N
        R
        X
    End Enum

    Public Enum FrameTopCaps
        N = 0
        NONE = 0
        No_Cap = 0
        FT112 = 1
        FT11A = 2
        Continuous = 3
    End Enum

    Public Enum FrameTopCapTypes
        N
        A
        C
        S
    End Enum

    Public Enum FrameTopCapMaterials
        N
        A
        P
        W
    End Enum

    Public Enum FrameTopScreenGlassTypes
        N
        A5
        C3
        G3
        N3
        NN
        TR
    End Enum

    Public Enum PrivacyDoorType
        N
        A
        F
    End Enum

    Public Enum TopcapCutoutSide
        L
        R
    End Enum

    Public Property Index As Integer
    Public Property Type As PanelTypes = PanelTypes.FT_NA
    Public Property TypeDescription As String = ""
    Public Property Visible As Boolean
    Public Property PartNumber As String = ""
    Public Property pHeight As PanelHeights = PanelHeights.PH_0
    Public Property StackOnCount As Integer
    Public Property BaseTypeOption As BaseTypeOptions
    Public Property pDoorType As PrivacyDoorType
    Public Property pArchitecturalFoot As String = ""
    Public Property frameTopCap As FrameTopCaps
    Public Property FrameTopCapType As FrameTopCapTypes
    Public Property TopCapMaterial As FrameTopCapMaterials
    Public Property TopScreenGlassType As FrameTopScreenGlassTypes
    Public Property TopcapCutout As TopcapCutoutSide

    'catalog options of the frame
    Public Property Complete As Boolean
    Public Property FrameON_Counter As Integer
    Public Property GTable_Counter As Integer
    Public Property FrameOptions As String = ""
    Public Property FrameOptionDescriptions As String = ""
    Public FrameON_Level() As Integer
    Public sifData As PBComm.cSifDataStructure.SifData

    'catalog options of the top trim (top cap), kept on panel 0
    Public Property TopTrimPartNumber As String = ""
    Public Property TopTrimOptionComplete As Boolean
    Public Property TopTrimON_Counter As Integer
    Public Property TopTrim_Gtable_Counter As Integer
    Public Property TopTrimOptions As String = ""
    Public Property TopTrimOptiondescriptions As String = ""
    Public TopTrimON_Level() As Integer
    Public TopTrimOption As PBComm.cSifDataStructure.SifData

    ''' <summary>
    ''' Height in inches as the part numbers write it, e.g. "07", "42".
    ''' </summary>
    Public ReadOnly Property pHeightSTR() As String
        Get
            Return ConvertPanelHeight_PH_STR(pHeight)
        End Get
    End Property

    ''' <summary>
    ''' Inches of the panels stacked on this one (panels 1 to StackOnCount).
    ''' </summary>
    Public Function TotalStackHeight() As Integer
        Dim h As Integer = 0
        For i As Integer = 1 To StackOnCount
            If cPanel(i) IsNot Nothing Then h += CInt(cPanel(i).pHeight) \ 2
        Next
        Return h
    End Function

    ''' <summary>
    ''' Stacks an add-on of height h and type t on top of the others: the count goes up and
    ''' cPanel(count) becomes that add-on.
    ''' </summary>
    Public Sub Stacking_Add(ByVal h As PanelHeights, ByVal t As PanelTypes)
        StackOnCount += 1
        With cPanel(StackOnCount)
            .Index = StackOnCount
            .Type = t
            .TypeDescription = ConvertPanelTypes_PT_STR(t)
            .pHeight = h
            .Visible = True
        End With
    End Sub

    ''' <summary>
    ''' Inches of this frame and its stack.
    ''' </summary>
    Public ReadOnly Property pHeightTotalSTR() As String
        Get
            Return CStr(CInt(pHeight) \ 2 + TotalStackHeight())
        End Get
    End Property

End Class
