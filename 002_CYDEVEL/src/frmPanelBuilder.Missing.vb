''' <summary>
''' Form methods that the code calls and no file held. Those that Load, Shown and closing reach
''' are written; the others throw until the issue of their job replaces them.
''' </summary>
Partial Public Class frmPanelBuilder

#Region "Labels (reached from Load)"
    ''' <summary>Shows a placed tile's part number as its caption when part numbers are on, else its type name.</summary>
    Private Sub AssignTilePartnumber(ByVal index As Integer)
        With cTile(index)
            If Not .Placed Then Exit Sub
            .Caption = If(boolViewPartNumber, .PartNumber, .TypeSTR)
        End With
    End Sub

    ''' <summary>An unplaced tile shows no picture; the pictures of placed tiles come with the tiles.</summary>
    Private Sub AssignTileImage(ByVal index As Integer)
        If Not cTile(index).Placed Then
            cTile(index).Picture = Nothing
            Exit Sub
        End If
        Throw New NotImplementedException("issue 7: tiles (tile images)")
    End Sub
#End Region

#Region "issue 6: frames"
#End Region

#Region "issue 7: tiles"
    Private Sub newTile_MouseDown(ByVal tileTag As String, ByVal e As MouseEventArgs, ByVal tileType As TelleRio.TileTypes,
                                  ByVal surface As TelleRio.TileSurfaceMaterial, ByVal insert As TelleRio.PerforInsert,
                                  ByVal tray As TelleRio.TileMarkerTray)
        Throw New NotImplementedException("issue 7: tiles")
    End Sub
    Private Sub cTile_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        Throw New NotImplementedException("issue 7: tiles")
    End Sub
    Private Sub cTile_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        Throw New NotImplementedException("issue 7: tiles")
    End Sub
    Private Sub cTile_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        Throw New NotImplementedException("issue 7: tiles")
    End Sub
    Private Sub cTile_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Throw New NotImplementedException("issue 7: tiles")
    End Sub
    Private Function FindTile_OppositeSide_Idx(ByVal index As Short) As Integer
        Throw New NotImplementedException("issue 7: tiles")
    End Function
#End Region

#Region "issue 8: .pty files"
#End Region

#Region "issue 9: catalog view and property grids"
    Private Sub UpdateFrameProperty(ByVal index As Integer, ByVal topCap As Boolean)
        Throw New NotImplementedException("issue 9: property grids")
    End Sub
    Private Sub ShowPropertyWindow(ByVal topCap As Boolean, ByVal isTile As Boolean)
        Throw New NotImplementedException("issue 9: property grids")
    End Sub
    Private Sub PropertyWindowUpdtated(ByVal topCap As Boolean, ByVal isTile As Boolean)
        Throw New NotImplementedException("issue 9: property grids")
    End Sub
    Private Sub UpdatePadProperty(ByVal index As Integer)
        Throw New NotImplementedException("issue 9: property grids")
    End Sub
#End Region

#Region "issue 10: print"
#End Region

End Class
