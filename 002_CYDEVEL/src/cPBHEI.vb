''' <summary>
''' Entry class of the panel builder: sets the shared paths and runs frmPanelBuilder.
''' Command line: CYDEVEL.exe projectFolder [iniFile] [3dSymbolFolder] [sifFolder] [catalogCode]
''' The project folder holds the .pty files (default: the current folder). The INI file defaults
''' to CYDEVEL.ini in it, the symbol and SIF folders to the project folder itself. The start never
''' registers the program: it runs unregistered (DEMO MODE).
''' </summary>
Public Class cPBHEI
    ''' <summary>Set when the builder closes; tells the caller whether a print preview was open.</summary>
    Public Shared PrintPreviewClosed As Boolean

    ''' <summary>The picture of the About box.</summary>
    Public ReadOnly Property PanelBuilderBitmap As Bitmap
        Get
            Return My.Resources.Splash
        End Get
    End Property

    Public Shared Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(Start(args))
    End Sub

    ''' <summary>
    ''' Sets mDeclare's globals from the command line and returns the builder form, not yet shown.
    ''' CatalogCode is set first, since the form reads it when it is created.
    ''' </summary>
    Public Shared Function Start(ByVal args() As String) As frmPanelBuilder
        Dim arg = Function(i As Integer, def As String) If(args.Length > i AndAlso args(i) <> "", args(i), def)
        CatalogCode = arg(4, "")
        strTheProjectPath = IO.Path.GetFullPath(arg(0, IO.Directory.GetCurrentDirectory())).TrimEnd("\"c, "/"c)
        strTheProjectName = IO.Path.GetFileName(strTheProjectPath)
        strPathINI = arg(1, IO.Path.Combine(strTheProjectPath, iniFileName & ".ini"))
        strThe3DSym_Dir = arg(2, strTheProjectPath)
        strTheSIFFiles_Dir = arg(3, strTheProjectPath)
        strVersion = My.Application.Info.Version.ToString
        pbCADVersion = strVersion
        Return New frmPanelBuilder
    End Function
End Class
