' Stand-in for the DragButton library's PBDragButton control, written from its callers: the tiles
' of 002_CYDEVEL (TelleRio) and 003_SYVILOR (CanvasTile) inherit it, and the forms place and move them.
''' <summary>
''' A tile: a coloured block that draws its picture and caption, with an option marker (picOption)
''' and four border lines. The mouse events of the children are raised as the tile's own.
''' </summary>
Public Class PBDragButton
    Inherits UserControl

    ''' <summary>Which side of the panel a tile is on. The two programs name the same values differently.</summary>
    Public Enum PanelLocations
        None = 0
        NoLocation = 0
        Not_Assigned = 0
        plNotPlaced = 0
        Outside = 1
        OutsidePanel = 1
        PanelFR = 1
        Inside = 2
        InsidePanel = 2
        PanelRR = 2
    End Enum

    ''' <summary>Whether a dragged tile may be dropped where it is.</summary>
    Public Enum PlacementConstants
        None = 0
        NA = 0
        CanPlace = 1
        Placeable = 1
        NotPlaceable = 2
    End Enum

    Protected Friend WithEvents picOption As PictureBox
    Protected Friend WithEvents lnLeft As Label
    Protected Friend WithEvents lnTop As Label
    Protected Friend WithEvents lnRight As Label
    Protected Friend WithEvents lnBottom As Label

    ''' <summary>The catalog data of the tile's part.</summary>
    Public sifData As PBComm.cSifDataStructure.SifData
    Public GTable_Counter As Integer
    Public TileON_Counter As Integer
    ''' <summary>Number of options in each option group (1-based).</summary>
    Public TileON_Level() As Integer
    Public TileOptions As String = ""
    Public TileOptionDescriptions As String

    Public Property PartNumber As String
    Public Property ACADColor As String
    Public Property Index As Short
    Public Property Level As Short
    Public Property StackOnLevel As Short
    Public Property PlacedLevel As Short
    Public Property PlacedLeft As Integer
    Public Property PlacedTop As Integer
    Public Property TileBottom As Integer
    Public Property PanelLocation As PanelLocations
    Public Property PlacedLocation As PanelLocations
    Public Property Placeable As PlacementConstants

    Private mCaption As String = ""
    Private mPicture As Image
    Private mComplete As Boolean
    Private mPlaced As Boolean

    Public Sub New()
        picOption = New PictureBox With {.Name = "picOption", .Size = New Size(11, 11), .Location = New Point(0, 0), .BackColor = Color.Transparent, .SizeMode = PictureBoxSizeMode.StretchImage, .Visible = False}
        lnLeft = NewLine("lnLeft")
        lnTop = NewLine("lnTop")
        lnRight = NewLine("lnRight")
        lnBottom = NewLine("lnBottom")
        Controls.AddRange(New Control() {picOption, lnLeft, lnTop, lnRight, lnBottom})
        For Each c As Control In Controls
            AddHandler c.MouseDown, AddressOf Child_MouseDown
            AddHandler c.MouseMove, AddressOf Child_MouseMove
            AddHandler c.MouseUp, AddressOf Child_MouseUp
            AddHandler c.Click, AddressOf Child_Click
            AddHandler c.DoubleClick, AddressOf Child_DoubleClick
        Next
        SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        Complete = False
    End Sub

    Private Shared Function NewLine(ByVal name As String) As Label
        Return New Label With {.Name = name, .AutoSize = False, .BackColor = Color.Black, .Size = New Size(1, 1)}
    End Function

    ''' <summary>The tile's colour (its background).</summary>
    Public Property ButtonColor As Color
        Get
            Return BackColor
        End Get
        Set(ByVal value As Color)
            BackColor = value
            Invalidate()
        End Set
    End Property

    ''' <summary>Text drawn in the middle of the tile.</summary>
    Public Property Caption As String
        Get
            Return mCaption
        End Get
        Set(ByVal value As String)
            mCaption = value
            Invalidate()
        End Set
    End Property

    ''' <summary>Picture drawn over the colour, stretched to the tile.</summary>
    Public Property Picture As Image
        Get
            Return mPicture
        End Get
        Set(ByVal value As Image)
            mPicture = value
            Invalidate()
        End Set
    End Property

    ''' <summary>True when all the tile's options are chosen; the option marker turns green, else red.</summary>
    Public Property Complete As Boolean
        Get
            Return mComplete
        End Get
        Set(ByVal value As Boolean)
            mComplete = value
            picOption.BackColor = If(value, Color.LimeGreen, Color.Red)
        End Set
    End Property

    ''' <summary>True when the tile stands on a panel; only placed tiles show the option marker.</summary>
    Public Property Placed As Boolean
        Get
            Return mPlaced
        End Get
        Set(ByVal value As Boolean)
            mPlaced = value
            picOption.Visible = value
        End Set
    End Property

    ''' <summary>The four border lines follow the tile's edges when it is resized, and the option marker its right edge.</summary>
    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        picOption.Location = New Point(Width - picOption.Width - 6, (Height - picOption.Height) \ 2)
        lnLeft.SetBounds(0, 0, 1, Height)
        lnTop.SetBounds(0, 0, Width, 1)
        lnRight.SetBounds(Width - 1, 0, 1, Height)
        lnBottom.SetBounds(0, Height - 1, Width, 1)
    End Sub

    ''' <summary>Moves the tile's top left corner to (X, Y) in its parent.</summary>
    Public Sub TileMove(ByVal X As Integer, ByVal Y As Integer)
        Location = New Point(X, Y)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        If mPicture IsNot Nothing Then e.Graphics.DrawImage(mPicture, ClientRectangle)
        If Not String.IsNullOrEmpty(mCaption) Then
            TextRenderer.DrawText(e.Graphics, mCaption, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End If
    End Sub

    Private Function ToTile(ByVal sender As Object, ByVal e As MouseEventArgs) As MouseEventArgs
        Dim c As Control = DirectCast(sender, Control)
        Return New MouseEventArgs(e.Button, e.Clicks, e.X + c.Left, e.Y + c.Top, e.Delta)
    End Function

    Private Sub Child_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        OnMouseDown(ToTile(sender, e))
    End Sub

    Private Sub Child_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        OnMouseMove(ToTile(sender, e))
    End Sub

    Private Sub Child_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        OnMouseUp(ToTile(sender, e))
    End Sub

    Private Sub Child_Click(ByVal sender As Object, ByVal e As EventArgs)
        OnClick(e)
    End Sub

    Private Sub Child_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        OnDoubleClick(e)
    End Sub
End Class
