''' <summary>
''' The two toolbars: each button runs the job its Tag names, as the menu items do.
''' </summary>
Partial Public Class frmPanelBuilder

    ''' <summary>
    ''' Each button's Tag picks its job; several Tags go straight to Menu_Click under the same name,
    ''' "Status" is passed on as "StatusBar", and a Tag that matches no case does nothing.
    ''' </summary>
    Private Sub MnuToolBar_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles MnuToolBar.ItemClicked
        Select Case CStr(e.ClickedItem.Tag)
            Case "New", "Open", "PN", "Graph", "OnTop", "Help"
                Menu_Click(CStr(e.ClickedItem.Tag))
            Case "Status"
                Menu_Click("StatusBar")
            Case "Save"
                SaveFiles()
            Case "SaveAs"
                SaveAs()
            Case "Print"
                DoPrint()
            Case "Preview"
                DoPrintPreview()
            Case "Tip"
                ' The flag is flipped first so that ShowTips runs with the new setting.
                boolViewTips = Not boolViewTips
                ShowTips()
            Case "Exit"
                Close()
            Case "Catalog"
                ' The only switch of the catalog view; it is kept for the next start.
                btCatalogView.Checked = Not btCatalogView.Checked
                boolCatalogView = btCatalogView.Checked
                My.Settings.CatalogView = boolCatalogView
                My.Settings.Save()
        End Select
    End Sub

    Private Sub PanelTypeToolBar_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles PanelTypeToolBar.ItemClicked
        Select Case CStr(e.ClickedItem.Tag)
            Case "Open"
                OpenPanelTypeSelected()
            Case "Save"
                SaveFiles()
            ' Preview runs only when MultiselectedIndex() is above zero; it passes the last list
            ' index, e.g. 4 for five types, with SelectedTypes.
            Case "Preview" : If MultiselectedIndex() > 0 Then SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
            Case "Delete"
                DeleteSelectedTypes()
            Case "Refresh"
                RefreshTypesList()
            Case "Select"
                ' Selects every listed type; on an empty list the range 0 To -1 runs no pass.
                For i As Integer = 0 To lstTypesList.Items.Count - 1
                    lstTypesList.SetSelected(i, True)
                Next
        End Select
    End Sub

End Class
