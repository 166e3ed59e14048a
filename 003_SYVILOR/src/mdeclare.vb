''' <summary>
''' Shared global state for the panel builder: titles, the ini file name, color tables, project
''' paths, tile levels and the panel and tile arrays. It also holds the arrays that ShowPrintPreview
''' passes to the print preview. Other modules and forms read and write these fields directly, so
''' they must be set before the code that uses them runs.
''' </summary>
Module mDeclare
    Public CatalogCode As String
    Public Const MFC As String = ""
    Public Const sTitle As String = "ProjectPanel for Canvas"
    Public Const sTitle_err As String = "ProjectPanel for SOLDAZO Abound"
    Public cColor As New PBComm.cColorACAD
    ''' <summary>
    ''' Declared with upper bound 10, so each array has 11 slots, 0 to 10. FabricColorLegend reads
    ''' only 1 to 10.
    ''' </summary>
    Public ColorColor(10) As System.Drawing.Color
    Public ColorText(10) As String
    Public ShowOptionWindow As Boolean = True
    Public Const iniFileName As String = "SYVILOR"
    Public PanelOptionPreview() As PBComm.cPanelBuilder.PanelOptionPreviewType
    ''' <summary>
    ''' Same "xx" placeholder that FindPartNumber_Full searches for and replaces with a width.
    ''' </summary>
    Public Const sWidth As String = "xx"
    Public Const sDot As String = "."

    '-----------------------------------------------------
    'paths to initialization files, tiles, and projects
    '---------------------------------------------------
    Public strPathINI As String
    Public strTheProjectName As String
    Public strThe3DSym_Dir As String
    Public strTheSIFFiles_Dir As String
    Public strTheProjectPath As String

    '------------------------------------
    'tile levels (logical tile image arrangement)
    '------------------------------------
    Public Tile_Level0 As Integer
    Public Tile_Level1 As Integer
    Public Tile_Level2 As Integer
    Public Tile_Level3 As Integer
    Public Tile_Level4 As Integer
    Public Tile_Level5 As Integer
    Public Tile_Level6 As Integer
    Public Tile_Level7 As Integer

    '---------------------------------------------  
    'Public variables
    '-------------------------------------------
    Public cPanel() As cCanvasPanel
    Public cTile() As CanvasTile
    Public bmpPanelType As System.Drawing.Bitmap
    Public SelectedTypes() As String
    Public Panel_type As String
    Public PreviewPanelType() As String
    Public PreviewPanelTypeDescription() As String
    ''' <summary>
    ''' Both label arrays are joined with ";" by ShowPrintPreview and need at least as many entries
    ''' as its typeCount.
    ''' </summary>
    Public TileColorTextLabel() As String
    Public TileColorTextLabelTop() As String
    Public PanelTypeBitmap() As System.Drawing.Bitmap
    Public strFabricLegend(,) As String
    Public SelectedListIndex As Integer
    Public bPrint As Boolean
    Public TotalPanelType As Integer
    Public Text_Notes(,) As String
    Public strVersion As String
    Public pbCADVersion As String
    Public boolViewPartNumber As Boolean
    Public boolViewImgOnTile As Boolean
    Public Wait As Boolean      'used for message box responses
    Public insidePanelLeft As Integer
    Public outsidePanelLeft As Integer
    Public typeChanged As Boolean
    Public UseSpecialName As Boolean
    ''' <summary>
    ''' Set by frmUpmountScreen when it closes: True unless OK was pressed.
    ''' </summary>
    Public Cancel As Boolean ' when catalog pn is 9999
    Public PMRegistered As Boolean ' to check for callback
    ''' <summary>
    ''' When True, ShowPrintPreview builds its label strings but skips opening its own preview.
    ''' </summary>
    Public runInsideProjectSpec As Boolean ' selected in projectSpec
    Public PanelBuilderClosed As Boolean 'PC closed by user
    Public saveSpecialPN As String
    Public strsifTag3 As String
    Public EditTopcap As Boolean
    Public EditFrame As Boolean
    Public PrePanelFrameoption As cCanvasPanel.BaseTypeOptions
    Public selectedPanelIndex As Integer
    Public RunCatalog As Boolean 'running from sketchmaster
    Public boolViewTips As Boolean

End Module
