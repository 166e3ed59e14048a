' Writes the attribute and component sections of a panel symbol definition to file number 1, so
' that file must already be open for output before any of these routines run. Each section is a
' bracketed header followed by key=value lines. WriteAttribute_ELE emits one attribute block each
' for the frame, the stacked panels, the front and rear elements, the top trim and the panel type.
' Element label heights come from ELEText_Z_Point, which builds on Element_Z_InsertPoint_ELE and
' InsertionPoint_3D_Z.
Imports C1.Win.C1Command
Imports System.Math
Imports System.IO
Imports SYVILOR.My.Resources

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


#Region "Symbol File Creation"
    ''' <summary>
    ''' Two counters move together after the first block. The header index starts at 1, and the
    ''' display suffix starts at 0, so the frame block's AT is the bare layer name. Later blocks get
    ''' ITEXT1, ITEXT2 and so on, with a header index one above the suffix.
    ''' </summary>
    Private Sub WriteAttribute_ELE(ByVal TheSymbol As Integer)
        Dim iAttributeCount As Integer = 1
        Dim iAttributeCount_Display As Integer = 0

        Dim strDefaultLayerName As String = "ITEXT"
        Dim strTextLayerName As String = "ELEV_PN-255"
        Dim s As Integer
        Dim t As Short

        PrintLine(1, "")
        PrintLine(1, "[Attr_" & TheSymbol & "_" & iAttributeCount.ToString & "]")
        PrintLine(1, "LC=" & strTextLayerName)
        PrintLine(1, "TH=5")
        PrintLine(1, "TW=0.5")
        PrintLine(1, "VI=1")
        ' The label sits at half the panel height, so a pHeightSTR of "96" gives TP=-2,48,0.
        PrintLine(1, "TP=" & "-2," & (CInt(cPanel(0).pHeightSTR) / 2).ToString & ",0")
        PrintLine(1, "AT=" & strDefaultLayerName)
        PrintLine(1, "AP=Frame Partnumber")
        PrintLine(1, "AV=" & cPanel(0).PartNumber)
        PrintLine(1, "AJ=MR")

        'Stacked element part numbers.
        If cPanel(0).StackOnCount > 0 Then
            ' Only stack levels 1 to 3 get TP and AT lines, each from AddOnIPZ with one flag set,
            ' plus 7.25. A StackOnCount above 3 still writes blocks for the extra levels, but
            ' those blocks have no position or layer. Level s reads its part number from
            ' cPanel(s).
            For s = 1 To cPanel(0).StackOnCount
                iAttributeCount_Display += 1
                iAttributeCount += 1
                PrintLine(1, "")
                PrintLine(1, "[Attr_" & TheSymbol & "_" & iAttributeCount.ToString & "]")
                PrintLine(1, "LC=" & strTextLayerName)
                PrintLine(1, "TH=5")
                PrintLine(1, "TW=0.5")
                PrintLine(1, "VI=1")
                If s = 1 Then
                    PrintLine(1, "TP=" & "-2," & (CInt(AddOnIPZ(True, False, False)) + 7.25).ToString & ",0")
                    PrintLine(1, "AT=" & strDefaultLayerName & iAttributeCount_Display.ToString)
                ElseIf s = 2 Then
                    PrintLine(1, "TP=" & "-2," & (CInt(AddOnIPZ(False, True, False)) + 7.25).ToString & ",0")
                    PrintLine(1, "AT=" & strDefaultLayerName & iAttributeCount_Display.ToString)
                ElseIf s = 3 Then
                    PrintLine(1, "TP=" & "-2," & (CInt(AddOnIPZ(False, False, True)) + 7.25).ToString & ",0")
                    PrintLine(1, "AT=" & strDefaultLayerName & iAttributeCount_Display.ToString)
                End If

                PrintLine(1, "AP=Stack")
                PrintLine(1, "AV=" & cPanel(s).PartNumber)
                PrintLine(1, "AJ=MR")
            Next s
        End If

        ' The 19 tile slots are scanned twice: front tiles are labelled at x=18 and rear tiles at
        ' x=56, each vertically centred on its tile.
        For t = 0 To 18
            If cTile(t).Placed AndAlso cTile(t).PanelLocation = CanvasTile.PanelLocations.PanelFR Then
                iAttributeCount += 1
                iAttributeCount_Display += 1
                PrintLine(1, "")
                PrintLine(1, "[Attr_" & TheSymbol & "_" & iAttributeCount.ToString & "]")
                PrintLine(1, "LC=" & strTextLayerName)
                PrintLine(1, "TH=5")
                PrintLine(1, "TW=0.5")
                PrintLine(1, "VI=1")
                PrintLine(1, "TP=" & "18," & ELEText_Z_Point(t) & ",0")

                PrintLine(1, "AT=" & strDefaultLayerName & iAttributeCount_Display.ToString)

                PrintLine(1, "AP=Element")
                PrintLine(1, "AV=" & cTile(t).PartNumber)
                PrintLine(1, "AJ=MC")
            End If

        Next t

        For t = 0 To 18
            If cTile(t).Placed Then

                With cTile(t)
                    If .PanelLocation = CanvasTile.PanelLocations.PanelRR Then
                        ' Rear open or window back tiles take the part number of the matching
                        ' front tile. The returned index 100 is treated as "no match". The copy
                        ' overwrites cTile(t).PartNumber itself, so the change remains after this
                        ' routine returns.
                        If .Type = CanvasTile.TileTypes.Lower_Open_BK Or
                            .Type = CanvasTile.TileTypes.Upper_Open_BK Or
                            .Type = CanvasTile.TileTypes.Upper_Window_Custom_BK Or
                            .Type = CanvasTile.TileTypes.Upper_Window_BK Then

                            Dim index As Integer
                            index = FindTile_OppositeSide_Idx(t)
                            If index <> 100 Then
                                .PartNumber = cTile(index).PartNumber
                            End If

                        End If
                        iAttributeCount += 1
                        iAttributeCount_Display += 1
                        PrintLine(1, "")
                        PrintLine(1, "[Attr_" & TheSymbol & "_" & iAttributeCount.ToString & "]")
                        PrintLine(1, "LC=" & strTextLayerName)
                        PrintLine(1, "TH=5")
                        PrintLine(1, "TW=0.5")
                        PrintLine(1, "VI=1")
                        PrintLine(1, "TP=" & "56," & ELEText_Z_Point(t).ToString & ",0")
                        PrintLine(1, "AT=" & strDefaultLayerName & iAttributeCount_Display.ToString)
                        PrintLine(1, "AP=Element")
                        PrintLine(1, "AV=" & cTile(t).PartNumber)
                        PrintLine(1, "AJ=MC")
                    End If
                End With
            End If
        Next t


        ' Top trim is labelled only when the cap is neither No_Cap nor Continuous. Its label sits
        ' 2 above the total panel height and is bottom-centre justified.
        If cPanel(0).frameTopCap <> cCanvasPanel.FrameTopCaps.No_Cap _
            And cPanel(0).frameTopCap <> cCanvasPanel.FrameTopCaps.Continuous Then
            iAttributeCount += 1
            iAttributeCount_Display += 1
            PrintLine(1, "")
            PrintLine(1, "[Attr_" & TheSymbol & "_" & iAttributeCount.ToString & "]")
            PrintLine(1, "LC=" & strTextLayerName)
            PrintLine(1, "TH=5")
            PrintLine(1, "TW=0.5")
            PrintLine(1, "VI=1")
            PrintLine(1, "TP=" & "37," & (CInt(cPanel(0).pHeightTotalSTR) + 2).ToString & ",0")
            PrintLine(1, "AT=" & strDefaultLayerName & iAttributeCount_Display.ToString)
            PrintLine(1, "AP=Toptrim")
            PrintLine(1, "AV=" & cPanel(0).TopTrimPartNumber)
            PrintLine(1, "AJ=BC")
        End If

        'Type
        iAttributeCount += 1
        ' The type label is always written, 6 below the panel base, using strPanelTypeName.
        iAttributeCount_Display += 1
        PrintLine(1, "")
        PrintLine(1, "[Attr_" & TheSymbol & "_" & iAttributeCount.ToString & "]")
        PrintLine(1, "LC=" & strTextLayerName)
        PrintLine(1, "TH=5")
        PrintLine(1, "TW=0.5")
        PrintLine(1, "VI=1")
        PrintLine(1, "TP=" & "37,-6,0")
        PrintLine(1, "AT=" & strDefaultLayerName & iAttributeCount_Display.ToString)
        PrintLine(1, "AP=Type")
        PrintLine(1, "AV=" & strPanelTypeName)
        PrintLine(1, "AJ=TC")
    End Sub


    ''' <summary>
    ''' Plain concatenation with no separator, so "96" and "A" give "96A".
    ''' </summary>
    Private Function SymbolName_ELE(ByVal pHeight As String, ByVal PT As String) As String
        SymbolName_ELE = pHeight & PT
    End Function


    ''' <summary>
    ''' The label height is the element insertion height plus half the tile height. For example,
    ''' InsertionPoint_3D_Z of 10 and a HeightSTR of 12 give 10.25 + 6 = 16.25.
    ''' </summary>
    Private Function ELEText_Z_Point(ByVal i As Short) As Double
        ELEText_Z_Point = Element_Z_InsertPoint_ELE(i) + (cTile(i).HeightSTR) / 2

    End Function


    ''' <summary>
    ''' Adds a fixed 0.25 offset to the 3D insertion height of tile i.
    ''' </summary>
    Private Function Element_Z_InsertPoint_ELE(ByVal i As Short) As Double
        Dim d As Double = InsertionPoint_3D_Z(i)
        Element_Z_InsertPoint_ELE = d + 0.25
    End Function


    ''' <summary>
    ''' Writes one component block whose header combines the symbol and component numbers. EX is
    ''' always written as 0.
    ''' </summary>
    Private Sub WriteSymbol(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal SymType As String, ByVal SymName As String, ByVal LC As String, ByVal IP As String, ByVal RT As String)
        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=" & SymType)
        PrintLine(1, "LC=" & LC)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=" & IP)
        PrintLine(1, "RT=" & RT)
        PrintLine(1, "EX=0")

    End Sub

    ''' <summary>
    ''' Only Veneer_Matched_Set tiles of height TH_41, TH_52 or TH_63 are changed, by inserting 1, 2
    ''' or 3 directly before the first "x". Every other tile returns its part number unchanged.
    ''' </summary>
    Private Function ChangeVeneerSetPartnumber(ByVal index As Integer) As String

        Dim strPN As String
        strPN = cTile(index).PartNumber
        If cTile(index).Type = CanvasTile.TileTypes.Veneer_Matched_Set Then
            Dim s As Integer
            ' InStr is 1-based, so subtracting 1 gives the 0-based index of the "x" itself. For
            ' "AB12x34" at TH_52, InStr returns 5, s becomes 4, and the result is "AB122x34". With
            ' no "x", s stays 0 and the digit is prepended.
            s = InStr(strPN, "x")
            If s > 0 Then
                s = s - 1
            End If

            Select Case cTile(index).TileHeight
                Case CanvasTile.TileHeights.TH_41
                    ChangeVeneerSetPartnumber = strPN.Insert(s, "1")
                Case CanvasTile.TileHeights.TH_52
                    ChangeVeneerSetPartnumber = strPN.Insert(s, "2")
                Case CanvasTile.TileHeights.TH_63
                    ChangeVeneerSetPartnumber = strPN.Insert(s, "3")
                Case Else
                    ChangeVeneerSetPartnumber = strPN
            End Select
        Else
            ChangeVeneerSetPartnumber = strPN

        End If

    End Function

#End Region
End Class
