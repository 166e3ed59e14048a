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

    ''' <summary>
    ''' Reads frame index (or the top trim of the base frame) from the catalog and marks it complete
    ''' or not; with the catalog view off, its options are left incomplete. Its grid shows it after.
    ''' </summary>
    Private Sub CatalogView_Panel(ByVal index As Integer, Optional ByVal catalogView As Boolean = True, Optional ByVal panelWidth As String = "36", Optional ByVal editOption As Boolean = False, Optional ByVal topcap As Boolean = False)
        If Not catalogView Then
            IncompleteOptions(index, True, topcap)
        ElseIf topcap Then
            If cPanel(0).frameTopCap <> cCanvasPanel.FrameTopCaps.N Then
                GetCatalogReader(index, cPanel(0).TopTrimPartNumber, panelWidth, True, editOption, True)
                If cPanel(0).TopTrimON_Counter = 0 Then IncompleteOptions(index, True, True)
            End If
            picTopTrimOption.Image = If(cPanel(0).TopTrimOptionComplete, My.Resources.Complete, My.Resources.Incomplete)
        Else
            GetCatalogReader(index, cPanel(index).PartNumber, panelWidth, True, editOption, False)
            If cPanel(index).FrameON_Counter = 0 Then IncompleteOptions(index, True, False)
            outsidePic(index).Image = If(cPanel(index).Complete, My.Resources.Complete, My.Resources.Incomplete)
        End If
        UpdateFrameProperty(index, topcap)
    End Sub

    Private Function PropertyGridFor(ByVal topcap As Boolean, ByVal tile As Boolean) As PropertyGrid
        If topcap Then Return ToptrimPropertyGrid
        Return If(tile, ElementPropertyGrid, PanelPropertyGrid)
    End Function

    ''' <summary>Brings the Properties tab forward with the grid of the top trim, a tile or a frame.</summary>
    Private Sub ShowPropertyWindow(ByVal topcap As Boolean, ByVal tile As Boolean)
        Dim grid As PropertyGrid = PropertyGridFor(topcap, tile)
        C1DockingTab.SelectedTab = c1dtpProperties
        For Each g As PropertyGrid In {ToptrimPropertyGrid, ElementPropertyGrid, PanelPropertyGrid}
            g.Visible = g Is grid
        Next
        lblProperties.Text = If(topcap, "Top Trim", If(tile, "Tile", "Panel")) & " Properties:"
    End Sub

    ''' <summary>
    ''' Fills the grid with the catalog data of the current tile, the top trim or the selected frame.
    ''' A part the catalog has no price for is reported in the status bar.
    ''' </summary>
    Private Sub PropertyWindowUpdtated(ByVal topcap As Boolean, ByVal tile As Boolean)
        Dim part As CatalogPart
        If tile Then
            part = TilePart(IntcurrentTile)
        ElseIf topcap Then
            With cPanel(0)
                part = New CatalogPart(.TopTrimPartNumber, .TopTrimOption, .TopTrimOptions, .TopTrimOptiondescriptions, .TopTrimOptionComplete)
            End With
        Else
            With cPanel(selectedPanelIndex)
                part = New CatalogPart(.PartNumber, .sifData, .FrameOptions, .FrameOptionDescriptions, .Complete)
            End With
        End If
        PropertyGridFor(topcap, tile).SelectedObject = part
        If part.ListPrice = "" Then Status_Text_Icon(part.PartNumber & " is not in the catalog", My.Resources.Button_Red)
    End Sub

    Private Function TilePart(ByVal index As Integer) As CatalogPart
        With cTile(index)
            Return New CatalogPart(.PartNumber, .sifData, .TileOptions, .TileOptionDescriptions, .Complete)
        End With
    End Function

    ''' <summary>Properties of a tile: its part number, catalog data and options as they stand.</summary>
    Private Sub UpdatePadProperty(ByVal index As Integer)
        ShowPropertyWindow(False, True)
        ElementPropertyGrid.SelectedObject = TilePart(index)
    End Sub

    ''' <summary>Properties of the top trim, after its options were chosen.</summary>
    Private Sub UpdateToptrimProperty()
        UpdateFrameProperty(0, True)
    End Sub
End Class
