''' <summary>
''' Catalog View and Properties: the property grids of the frames (PanelPropertyGrid), the top trim
''' (ToptrimPropertyGrid) and the tiles (ElementPropertyGrid), on the Properties tab.
''' </summary>
Partial Public Class frmPanelBuilder

    ''' <summary>What a grid shows of a part from the catalog: its data and the options chosen.</summary>
    Friend Class CatalogPart
        Public ReadOnly Property PartNumber As String
        Public ReadOnly Property Description As String
        Public ReadOnly Property ListPrice As String
        Public ReadOnly Property Weight As String
        Public ReadOnly Property Size As String
        Public ReadOnly Property Options As String
        Public ReadOnly Property OptionDescriptions As String
        Public ReadOnly Property Complete As Boolean

        Public Sub New(ByVal pn As String, ByVal sif As PBComm.cSifDataStructure.SifData, ByVal chosen As String, ByVal descriptions As String, ByVal isComplete As Boolean)
            PartNumber = pn
            Description = sif.PD
            ListPrice = sif.PL
            Weight = sif.WT
            Size = sif.PZ
            Options = chosen
            OptionDescriptions = descriptions
            Complete = isComplete
        End Sub
    End Class

    Private Function PropertyGridFor(ByVal topCap As Boolean, ByVal isTile As Boolean) As PropertyGrid
        If topCap Then Return ToptrimPropertyGrid
        Return If(isTile, ElementPropertyGrid, PanelPropertyGrid)
    End Function

    ''' <summary>Brings the Properties tab forward with the grid of the top trim, a tile or a frame.</summary>
    Private Sub ShowPropertyWindow(ByVal topCap As Boolean, ByVal isTile As Boolean)
        Dim grid As PropertyGrid = PropertyGridFor(topCap, isTile)
        C1DockingTab.SelectedTab = c1dtpProperties
        For Each g As PropertyGrid In {ToptrimPropertyGrid, ElementPropertyGrid, PanelPropertyGrid}
            g.Visible = g Is grid
        Next
        lblProperties.Text = If(topCap, "Top Trim", If(isTile, "Tile", "Panel")) & " Properties:"
    End Sub

    ''' <summary>
    ''' Fills the grid with the catalog data of the current tile, the top trim or the selected frame.
    ''' A part the catalog has no price for is reported in the status bar.
    ''' </summary>
    Private Sub PropertyWindowUpdtated(ByVal topCap As Boolean, ByVal isTile As Boolean)
        Dim part As CatalogPart
        If isTile Then
            part = TilePart(IntcurrentTile)
        ElseIf topCap Then
            With cPanel(0)
                part = New CatalogPart(.TopCapPartnumber, .TopTrimOption, .TopTrimOptions, .TopTrimOptiondescriptions, .TopTrimOptionComplete)
            End With
        Else
            With cPanel(selectedPanelIndex)
                part = New CatalogPart(.PartNumber, .sifData, .FrameOptions, .FrameOptionDescriptions, .Complete)
            End With
        End If
        PropertyGridFor(topCap, isTile).SelectedObject = part
        If part.ListPrice = "" Then Status_Text_Icon(part.PartNumber & " is not in the catalog", My.Resources.Button_Red)
    End Sub

    Private Function TilePart(ByVal index As Integer) As CatalogPart
        With cTile(index)
            Return New CatalogPart(.PartNumber, .sifData, .TileOptions, .TileOptionDescriptions, .Complete)
        End With
    End Function

    ''' <summary>Properties of a frame, or of the top trim: the frame itself in its grid.</summary>
    Private Sub UpdateFrameProperty(ByVal index As Integer, ByVal topCap As Boolean)
        If cPanel(index) Is Nothing OrElse Not cPanel(index).Visible Then Exit Sub
        ShowPropertyWindow(topCap, False)
        PropertyGridFor(topCap, False).SelectedObject = cPanel(If(topCap, 0, index))
        PropertyGridFor(topCap, False).Refresh()
    End Sub

    ''' <summary>Properties of a tile: its part number, catalog data and options as they stand.</summary>
    Private Sub UpdatePadProperty(ByVal index As Integer)
        ShowPropertyWindow(False, True)
        ElementPropertyGrid.SelectedObject = TilePart(index)
    End Sub
End Class
