' Declares the fields of a Windows Forms window: its controls and the values it keeps while open.
' The controls are picture boxes, tab controls and pages, labels, panels, a status strip, tool
' strip buttons and items of the project type CYDEVEL.TelleRio. Every control field is declared
' Friend WithEvents, so any Handles clause in the class binds to whichever instance the field
' holds, and code elsewhere in the same assembly can reach the control. The remaining fields are
' Booleans, Integers, Strings, a Double and one enum-typed value. Until code assigns them, they
' hold their .NET defaults: False, 0 or Nothing.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These seven picture boxes and the seven frameGrooved ones below differ only by their numeric
    ''' suffixes. Because each is WithEvents, replacing a field's instance moves every Handles-bound
    ''' handler to the new control, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Frame86 As System.Windows.Forms.PictureBox
    Friend WithEvents Frame46 As System.Windows.Forms.PictureBox
    Friend WithEvents Frame54 As System.Windows.Forms.PictureBox
    Friend WithEvents Frame70 As System.Windows.Forms.PictureBox
    Friend WithEvents Frame30 As System.Windows.Forms.PictureBox
    Friend WithEvents Frame38 As System.Windows.Forms.PictureBox
    Friend WithEvents Frame62 As System.Windows.Forms.PictureBox
    Friend WithEvents tbGrooved As System.Windows.Forms.TabPage
    Friend WithEvents frameGrooved86 As System.Windows.Forms.PictureBox
    Friend WithEvents frameGrooved46 As System.Windows.Forms.PictureBox
    Friend WithEvents frameGrooved54 As System.Windows.Forms.PictureBox
    Friend WithEvents frameGrooved70 As System.Windows.Forms.PictureBox
    Friend WithEvents frameGrooved30 As System.Windows.Forms.PictureBox
    Friend WithEvents frameGrooved38 As System.Windows.Forms.PictureBox
    Friend WithEvents frameGrooved62 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Despite its name, this field is a TabControl, not a TabPage, so code must treat it as a
    ''' container of pages.
    ''' </summary>
    Friend WithEvents Tab_Page10 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage35 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Fields of type CYDEVEL.TelleRio are bound the same way as the framework controls, so the
    ''' type must expose any events that Handles clauses name.
    ''' </summary>
    Friend WithEvents Tile_perforated_squares16 As CYDEVEL.TelleRio
    Friend WithEvents Tile_perforated_squares8 As CYDEVEL.TelleRio
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TabPage36 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage46 As System.Windows.Forms.TabPage
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Tile_perforated_Dot16 As CYDEVEL.TelleRio
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Tile_perforated_Dot8 As CYDEVEL.TelleRio
    Friend WithEvents TabPage47 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The tool strip buttons that follow are separate WithEvents fields, so each button's Click
    ''' binds only to its own field's instance.
    ''' </summary>
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents btExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btToolTip As System.Windows.Forms.ToolStripButton
    Friend WithEvents btStatus As System.Windows.Forms.ToolStripButton
    Friend WithEvents btOnTop As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btCatalogView As System.Windows.Forms.ToolStripButton
    Friend WithEvents btGraphic As System.Windows.Forms.ToolStripButton
    Friend WithEvents btPN As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btPrintPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents btNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents btSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents btSaveAs As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The mark labels come in plain and underscore-suffixed pairs, such as markout5 and markout5_.
    ''' VB names ignore case but not underscores, so markin5 and Markin5_ are two different fields.
    ''' </summary>
    Friend WithEvents markout5 As System.Windows.Forms.Label
    Friend WithEvents markout8 As System.Windows.Forms.Label
    Friend WithEvents markout7 As System.Windows.Forms.Label
    Friend WithEvents markout6 As System.Windows.Forms.Label
    Friend WithEvents markout5_ As System.Windows.Forms.Label
    Friend WithEvents markout8_ As System.Windows.Forms.Label
    Friend WithEvents markout7_ As System.Windows.Forms.Label
    Friend WithEvents markout6_ As System.Windows.Forms.Label
    Friend WithEvents markin5 As System.Windows.Forms.Label
    Friend WithEvents markin6_ As System.Windows.Forms.Label
    Friend WithEvents markin4_ As System.Windows.Forms.Label
    Friend WithEvents markin3_ As System.Windows.Forms.Label
    Friend WithEvents markin8_ As System.Windows.Forms.Label
    Friend WithEvents markin1_ As System.Windows.Forms.Label
    Friend WithEvents markin2_ As System.Windows.Forms.Label
    Friend WithEvents markin0_ As System.Windows.Forms.Label
    Friend WithEvents Markin5_ As System.Windows.Forms.Label
    Friend WithEvents InsideTopcap As System.Windows.Forms.Panel
    Friend WithEvents OutSideTopcap As System.Windows.Forms.Panel
    Friend WithEvents lblFrameType As System.Windows.Forms.Label
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Tile_Mark_tray32 As CYDEVEL.TelleRio
    Friend WithEvents Tile_Mark_tray16 As CYDEVEL.TelleRio
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents pnlFrameOptions As System.Windows.Forms.Panel
    Friend WithEvents lblDrawRoad As System.Windows.Forms.Label
    Friend WithEvents lblSideCover As System.Windows.Forms.Label
    Friend WithEvents lblBareFramePower As System.Windows.Forms.Label
    Friend WithEvents lblMnorail As System.Windows.Forms.Label
    Friend WithEvents pnlPowerH_In As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents pnlPowerR_in As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' The pnp prefix here differs from the pnl used on the sibling panels, so references must
    ''' spell it exactly as declared.
    ''' </summary>
    Friend WithEvents pnpPowerR_Out As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents pnlPowerJG_in As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents pnlPowerJG_out As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents markIn9_ As System.Windows.Forms.Label
    Friend WithEvents markOut9_ As System.Windows.Forms.Label
    Friend WithEvents tbBareFrame As System.Windows.Forms.TabPage

    ''' <summary>
    ''' A Const with no As clause takes the type of its literal, so this is an Integer with the
    ''' value 3. A class-level Const without a modifier is Private.
    ''' </summary>
    Const TILEDRIFTALLOWANCE = 3

    'Groups

    Private PrintPreview As Boolean

    ''' <summary>
    ''' Each of these flags starts as False, so every view option is off when the form is created
    ''' until some code sets it.
    ''' </summary>
    Private boolViewStatusBar As Boolean
    Private boolAlwaysOnTop As Boolean
    Private boolViewPartNumber As Boolean
    Private boolViewImgOnTile As Boolean
    Private boolCatalogView As Boolean
    Private bool_Tag4 As Boolean
    Private bool_TAG5_IsColor As Boolean

#Region "Variable"

    ''' <summary>
    ''' Both coordinates start at 0, the same value as a real position at the origin.
    ''' </summary>
    Private panelTop As Integer
    Private panelLeft As Integer

    'ListType Height
    Private lstTypeHeight As Integer
#End Region


#Region "Types - List types under Panel object"
    ''' <summary>
    ''' A class-level Dim is Private. Both heights are 0 until assigned, so any arithmetic that uses
    ''' them before then works with zero.
    ''' </summary>
    Dim HeightNoStatusbar As Integer
    Dim HeightStatusbar As Integer

    'control var for the deletetype method
    Dim CurrentSelectedType As String

    'control panel/frame type
    Dim Stack_Ok As Boolean

    'control file operation
    Dim FileOpened As String  'name of the file opened
    ''' <summary>
    ''' Starts as False. FileOpened above starts as Nothing, not an empty string, so code comparing
    ''' it must allow for Nothing.
    ''' </summary>
    Dim newType As Boolean


    'price of the current type
    Dim ListPriceTotal As Double
#End Region

    'orig type the orig panel type is being edited if at all.
    Dim origType As cMIREBEXPanel.PanelTypes

#Region "Stack Variables declaration"
    ''' <summary>
    ''' The stacking and screen-added flags start False. Nothing here ties them together, so code
    ''' that sets one must keep the others consistent itself.
    ''' </summary>
    Dim boolStackingWindow As Boolean

    'the form using this to know if a top object has been added
    Dim boolTopScreenAdded As Boolean
    Dim boolUpmountScreenAdded As Boolean

#End Region

#Region "Panel Variables"

#End Region

    ''' <summary>
    ''' TopcapOption and newProperty both start False.
    ''' </summary>
    Dim TopcapOption As Boolean

    Dim newProperty As Boolean

    'control when dragging ,m_drag
    ''' <summary>
    ''' These coordinates start at 0 until set.
    ''' </summary>
    Dim mouseX As Integer
    Dim mouseY As Integer

    ''' <summary>
    ''' Like mouseX and mouseY, these start at 0 until a drag sets them.
    ''' </summary>
    Dim DragX As Integer
    Dim DragY As Integer

    'control Draging
    Dim m_Drag As Boolean

    ''' <summary>
    ''' Starts at 0, which is also a valid first index in a zero-based collection. A zero value
    ''' alone therefore does not show whether a selection was ever made.
    ''' </summary>
    Dim selectedPanelIndex As Integer

    'back-up copy of most recent tile

    Dim IconGreen As Boolean
    ''' <summary>
    ''' IconGreen and IconRed are independent fields, so both can be True at once unless the code
    ''' that sets them prevents it.
    ''' </summary>
    Dim IconRed As Boolean

    'Keep the current panel type name for print control
    Dim strPanelTypeName As String

    ''' <summary>
    ''' Starts at 0 with each new form instance, because it is an instance field rather than Shared.
    ''' </summary>
    Private _tileCounter As Integer

End Class
