''' <summary>
''' The start of the panel builder:
''' SYVILOR.exe PROJECTFOLDER [INIFILE] [3DSYMBOLFOLDER] [SIFFOLDER] [CATALOGCODE]
''' The .pty files live in PROJECTFOLDER; the INI file defaults to SYVILOR.ini beside the program, the
''' symbol and SIF folders to PROJECTFOLDER itself, and the catalog code to HMSMT.
''' </summary>
Public Module mMain

    Public Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(Start(args))
    End Sub

    ''' <summary>
    ''' Sets the paths from the command line and makes the main form. The catalog code is set
    ''' first: the form's field initialisers read it.
    ''' </summary>
    Public Function Start(ByVal args() As String) As frmPanelBuilder
        Dim project As String = If(args.Length > 0, args(0), CurDir())
        project = System.IO.Path.GetFullPath(project).TrimEnd("\"c, "/"c)

        strTheProjectPath = project
        strTheProjectName = System.IO.Path.GetFileName(project)
        strPathINI = If(args.Length > 1, args(1), System.IO.Path.Combine(My.Application.Info.DirectoryPath, iniFileName & ".ini"))
        strThe3DSym_Dir = If(args.Length > 2, args(2), project)
        strTheSIFFiles_Dir = If(args.Length > 3, args(3), project)
        CatalogCode = If(args.Length > 4, args(4), "HMSMT")
        strVersion = My.Application.Info.Version.ToString()
        pbCADVersion = strVersion

        Return New frmPanelBuilder
    End Function

End Module
