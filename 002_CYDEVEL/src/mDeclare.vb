' Holds the program's shared state as public module fields: paths and project name, the panel and
' tile arrays, color tables, print-preview data and user-interface flags. Other modules and the
' TelleRio tile read and write these directly, so there is one copy of each field for the whole
' program.
Imports PBComm.cColor
Module mDeclare
    '   Declarations
    Public strPathINI As String  '--full path
    Public strTheProjectName As String
    Public strThe3DSym_Dir As String
    Public strTheSIFFiles_Dir As String
    Public strTheProjectPath As String
    Public PanelOptionPreview() As PBComm.cPanelBuilder.PanelOptionPreviewType
    Public Const MFC As String = ""
    Public CatalogCode As String
    Public Const sTitle As String = "ProjectPanel for Ethospace"
    Public Const iniFileName As String = "CYDEVEL"
    ''' <summary>
    ''' The same two letters that FindPartNumber_Full searches for, matched without regard to case.
    ''' </summary>
    Public Const sWidth As String = "xx"
    Public Const sDot As String = "."
    Public Tile_Level0 As Integer
    Public Tile_Level1 As Integer
    Public Tile_Level2 As Integer
    Public Tile_Level3 As Integer
    Public Tile_Level4 As Integer
    Public Tile_Level5 As Integer
    Public Tile_Level6 As Integer
    Public Tile_Level7 As Integer
    Public Tile_Level8 As Integer
    Public Tile_Level9 As Integer
    Public Tile_Level10 As Integer
    Public Tile_Level11 As Integer
    Public Tile_Level12 As Integer
    Public Tile_Level13 As Integer
    Public Tile_Level14 As Integer
    Public cPanel() As cMIREBEXPanel
    ''' <summary>
    ''' Tiles are looked up here by their Index, as TelleRio's tooltip code does, so an entry must
    ''' exist at a tile's Index before its tip is shown.
    ''' </summary>
    Public cTile() As TelleRio
    ''' <summary>
    ''' A single shared instance; TelleRio uses it to map a button color to its ACADColor.
    ''' </summary>
    Public cColor As New PBComm.cColorACAD
    ''' <summary>
    ''' ColorColor and ColorText each have eleven slots, 0 to 10. FabricColorLegend reads only 1 to
    ''' 10, so slot 0 never appears in the legend.
    ''' </summary>
    Public ColorColor(10) As Color
    Public ColorText(10) As String
    Public bmpPanelType As Bitmap
    Public SelectedTypes() As String
    Public Panel_type As String
    Public PreviewPanelType() As String
    Public PreviewPanelTypeDescription() As String
    Public TileColorTextLabel() As String '---not panels
    Public TileColorTextLabelTop() As String
    Public PanelTypeBitmap() As Bitmap
    Public strFabricLegend(,) As String
    Public SelectedListIndex As Integer '--6/10/2013 Ver 3.2.3.5000
    Public bPrint As Boolean
    Public TotalPanelType As Integer
    Public Text_Notes(,) As String
    Public strVersion As String
    ''' <summary>
    ''' A variable rather than a constant. TelleRio copies it into Tag for fabric-colored tiles, so
    ''' changing it changes what those tiles carry.
    ''' </summary>
    Public Fabric As String = "Fabric"
    Public pbCADVersion As String '--V4.0.0.900 09/14/2015
    Public boolViewPartNumber As Boolean
    Public boolViewImgOnTile As Boolean
    Public Wait As Boolean
    Public insidePanelLeft As Integer
    Public outsidePanelLeft As Integer
    Public typeChanged As Boolean
    Public UseSpecialName As Boolean
    Public Cancel As Boolean
    Public ShowOptionWindow As Boolean
    Public PMRegistered As Boolean
    Public runInsideProjectSpec As Boolean   '--determine when to display total Total work Surface for Project Spec
    Public PanelBuilderClosed As Boolean
    Public saveSpecialPN As String

    Public strsifTag3 As String '--pbcall.dll variable save from SCN file
    Public EditTopcap As Boolean
    Public EditFrame As Boolean
    Public selectedPanelIndex As Integer
    Public RunCatalog As Boolean
    Public boolViewTips As Boolean
    Public intCurrentTileIndex As Integer
End Module
