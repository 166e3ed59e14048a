' Stand-in for the PBComm library's data structures (cPanelBuilder, cPriceLineInfoStructure,
' cSifDataStructure), written from their callers in 002_CYDEVEL and 003_SYVILOR.
Public Class cPanelBuilder
    ''' <summary>The option lines of one panel type for the print preview; slots 0 to ItemCount.</summary>
    Public Structure PanelOptionPreviewType
        ''' <summary>Part number of each frame or tile.</summary>
        Public PN() As String
        ''' <summary>Option codes, one a line.</summary>
        Public OC() As String
        ''' <summary>Option descriptions, one a line.</summary>
        Public OD() As String
        ''' <summary>Option list prices, one a line.</summary>
        Public UL() As String
        ''' <summary>Side of the panel ("Out"/"In"; blank for frames).</summary>
        Public Side() As String
        Public IndexLevel() As Integer
        ''' <summary>The highest slot index in use.</summary>
        Public ItemCount As Integer
    End Structure
End Class

Public Class cPriceLineInfoStructure
    ''' <summary>A catalog price line of a tile.</summary>
    Public Structure PriceLine
        Public PL As String
    End Structure
End Class

Public Class cSifDataStructure
    ''' <summary>
    ''' The catalog data of one part, as the catalog reply gives it: description, list price,
    ''' weight, size, image, category, volume, and per option group (row) and option (column),
    ''' both 1-based, the option code, description, group and list price.
    ''' </summary>
    Public Structure SifData
        Public PD As String
        Public PL As String
        Public WT As String
        Public PZ As String
        Public IM As String
        Public CG As String
        Public VO As String
        Public ONs(,) As String
        Public ODs(,) As String
        Public OGs(,) As String
        Public OLs(,) As String
    End Structure
End Class
