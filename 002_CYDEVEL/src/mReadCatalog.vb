''' <summary>
''' Reads a part's options from the catalog into cPanel(index) (isFrame) or cTile(index).
''' </summary>
Module mReadCatalog
    Public Sub GetCatalogReader(ByVal index As Integer, ByVal partNumber As String, ByVal width As String,
                                ByVal isFrame As Boolean, ByVal edition As Boolean, ByVal topCap As Boolean)
        Throw New NotImplementedException("issue 9: catalog")
    End Sub
End Module
