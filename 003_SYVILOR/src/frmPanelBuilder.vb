' Declares the designer-created controls and the private state fields of a Windows Forms form
' split across partial class files; there are no methods here, so every field is read and written
' by the other parts of the same class. Each control is declared WithEvents, so handler methods
' with a Handles clause bind to its events automatically. The import lets members of cCanvasPanel
' be named without qualification. The fields fall into display toggles, starting sizes, mouse and
' drag tracking, and the state of the panel type being edited.
Imports SYVILOR.cCanvasPanel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents btStatus As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' With WithEvents, assigning a new control to a field such as this one detaches the Handles
    ''' handlers from the old control and attaches them to the new one. Replacing a control at
    ''' runtime therefore keeps its handlers wired.
    ''' </summary>
    Friend WithEvents btToolTip As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btExit As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Friend scope lets any code in the same assembly reach these controls directly, not only this
    ''' form.
    ''' </summary>
    Friend WithEvents PanelTypeToolBar As System.Windows.Forms.ToolStrip
    Friend WithEvents btnOpenPanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPreviewPanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuDeleteType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSavePanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuRefreshType As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlGroup As System.Windows.Forms.Panel
    Friend WithEvents Tab_Page11 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Open_L_19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Ex_Open_U_22 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Open_U_33 As System.Windows.Forms.PictureBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents TabPage28 As System.Windows.Forms.TabPage
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Ex_WindowCustom_U_33 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_WindowCustom_U_22 As System.Windows.Forms.PictureBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Ex_Window_U_33 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Window_U_22 As System.Windows.Forms.PictureBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents TabG_15 As System.Windows.Forms.RadioButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cboTypes As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtPanelTypeDescription As System.Windows.Forms.TextBox
    ''' <summary>
    ''' C1DockingTab and its pages come from the C1.Win.C1Command library rather than WinForms, so
    ''' their members and events differ from those of TabControl and TabPage.
    ''' </summary>
    Friend WithEvents C1DockingTab As C1.Win.C1Command.C1DockingTab
    Friend WithEvents c1dtpPanelTypes As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents lstTypesList As System.Windows.Forms.ListBox
    Friend WithEvents c1dtpProperties As C1.Win.C1Command.C1DockingTabPage
    ''' <summary>
    ''' A PropertyGrid shows the public properties of whatever object is assigned to its
    ''' SelectedObject and writes the user's edits straight back to that object. Nothing is shown
    ''' until an object is assigned.
    ''' </summary>
    Friend WithEvents ToptrimPropertyGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents lblProperties As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a separate grid from ToptrimPropertyGrid, so the two can show and edit two different
    ''' objects at the same time.
    ''' </summary>
    Friend WithEvents ElementPropertyGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents Ex_Laminate_Flr_FH_35 As System.Windows.Forms.PictureBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Ex_Laminate_Flr_FH_46 As System.Windows.Forms.PictureBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Laminate_L_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Laminate_L_19 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Laminate_L_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Laminate_U_33 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Laminate_U_22 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Laminate_U_18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Ex_Laminate_U_7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Ex_Laminate_U_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page14 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_VeneerMatchedSet_63 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_VeneerMatchedSet_52 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_VeneerMatchedSet_41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Ex_Markboard_U_18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Ex_StackingFrame_2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents TabPage43 As System.Windows.Forms.TabPage
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page6 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage48 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage49 As System.Windows.Forms.TabPage
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents TabPage44 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage40 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page15 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Being WithEvents, this field's CanvasTile events can be handled by Handles clauses in the
    ''' other parts of the class.
    ''' </summary>
    Friend WithEvents _CanvasTile As SYVILOR.CanvasTile

#Region "Private class Level's consts and Var "
    ''' <summary>
    ''' As a Const, the value 3 is fixed when the code is compiled and is copied into every use
    ''' within the class, so it cannot change at runtime.
    ''' </summary>
    Const TILEDRIFTALLOWANCE As Integer = 3              'drift allowance for Tile Placement
#End Region

#Region "Length Level"

    'Array for additional frame panel
    'Array for number of additional frames
    '-------Array of string that stores tile info---------'

#End Region

#Region "Private Level ,Panel infoType"

    ''' <summary>
    ''' Like the other Boolean fields below, this is False until some code assigns it, so each
    ''' option starts switched off.
    ''' </summary>
    Private PrintPreview As Boolean                                        'Print Preview/Print option
    Private boolViewStatusBar As Boolean                                   'View the statusbar
    Private boolAlwaysOnTop As Boolean                                    'flag to indicate if form should be always on top
    Private boolViewPartNumber As Boolean                                 'flag to indicate if view part number tooltip should be toggled on tiles.
    Private boolViewImgOnTile As Boolean                                 'flag to indicate if view graphic on tiles.
    Private boolCatalogView As Boolean                                   'flag to indicate if catalog view is active

    'SIF option vars
    Private bool_Tag4 As Boolean                                         'Line color(true) or shading(false) level2-3 only
    ''' <summary>
    ''' A single Boolean can hold only one of the two choices, so line colour and shading on the
    ''' separator line cannot both be selected.
    ''' </summary>
    Private bool_TAG5_IsColor As Boolean                                 'Line color on Seperator line (true) or shading(false)
#End Region

#Region "Private Level ,Started Sizes Locations"

    ''' <summary>
    ''' panelTop and panelLeft are 0 until assigned, which would place anything positioned from them
    ''' at the form's top-left corner.
    ''' </summary>
    Private panelTop As Integer

    Private panelLeft As Integer


    ''' <summary>
    ''' This is 0 until assigned, so a layout calculation that subtracts from it before then gets a
    ''' negative height.
    ''' </summary>
    Private lstTypeHeight As Integer                                       'height of lstTypesList
    ''' <summary>
    ''' This is kept as a pair with HeightStatusbar so that a height can be chosen by whether the
    ''' status bar is shown. Both are 0 until code stores real values.
    ''' </summary>
    Private HeightNoStatusbar As Integer
    Private HeightStatusbar As Integer

#End Region


    '====================================================================================================================
    Private CurrentSelectedType As String                                ' sAVES THE CURRENT SELECTED TYPE IN THE CBO SO THAT NO MATTER 
    ''' <summary>
    ''' The value persists between handler calls because it is an instance field, and it is False
    ''' when the form starts.
    ''' </summary>
    Private Stack_Ok As Boolean                                          ' KEEEP THE STATE OF THE STACK PANEL
    ''' <summary>
    ''' A String field starts as Nothing, so calling a String instance method on it before it is
    ''' assigned throws a NullReferenceException.
    ''' </summary>
    Private FileOpened As String
    Private newType As Boolean
    ''' <summary>
    ''' This is a Double, so summing prices can carry binary rounding error, for example 0.1 + 0.2
    ''' does not equal 0.3 exactly.
    ''' </summary>
    Private ListPriceTotal As Double
    ''' <summary>
    ''' This holds the default value of PanelTypes until code assigns it.
    ''' </summary>
    Private origType As PanelTypes
    Private boolStackingWindow As Boolean
    ''' <summary>
    ''' boolTopScreenAdded and boolUpmountScreenAdded are independent flags, so both can be True at
    ''' once.
    ''' </summary>
    Private boolTopScreenAdded As Boolean
    Private boolUpmountScreenAdded As Boolean

    Private TopcapOption As Boolean
    ''' <summary>
    ''' Like TopcapOption, this starts as False.
    ''' </summary>
    Private newProperty As Boolean


    ''' <summary>
    ''' mouseX, mouseY, DragX, DragY and m_Drag together hold the drag-tracking state. Being
    ''' instance fields, they keep their values between separate mouse event calls, which a drag
    ''' spread across several events needs.
    ''' </summary>
    Private mouseX As Integer
    Private mouseY As Integer
    Private DragX As Integer
    Private DragY As Integer
    ''' <summary>
    ''' This starts False, so no drag is in progress until some code sets it.
    ''' </summary>
    Private m_Drag As Boolean

    ''' <summary>
    ''' The default of 0 is also the first valid index of a zero-based list. An unassigned value
    ''' therefore cannot be told apart from a selection of the first item.
    ''' </summary>
    Private selectedPanelIndex As Integer

    ''' <summary>
    ''' IconGreen and IconRed are two separate Booleans, so nothing here stops both from being True
    ''' at once.
    ''' </summary>
    Private IconGreen As Boolean
    Private IconRed As Boolean
    ''' <summary>
    ''' This is Nothing until assigned, in the same way as FileOpened.
    ''' </summary>
    Private strPanelTypeName As String
    ''' <summary>
    ''' As an Integer, this starts at 0 until a count is stored.
    ''' </summary>
    Private NumberOfComp As Integer

End Class
