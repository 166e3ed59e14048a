''' <summary>
''' Reads a part's options from the catalog into cPanel(index) (isFrame), the top trim of cPanel(0)
''' (isFrame and topCap) or cTile(index).
''' </summary>
Module mReadCatalog
    ''' <summary>
    ''' Hands the options already chosen (when editing) to the catalog reader in one temp file, has
    ''' it write the part's catalog data to a second one, then parses that reply onto the part.
    ''' </summary>
    Public Sub GetCatalogReader(ByVal index As Integer, ByVal partNumber As String, ByVal width As String,
                                ByVal isFrame As Boolean, ByVal edition As Boolean, ByVal topCap As Boolean)
        Dim replyFile As String = IO.Path.GetTempFileName()
        Dim optionFile As String = IO.Path.GetTempFileName()
        Try
            If edition Then
                Dim options As String
                If isFrame Then
                    options = If(topCap, cPanel(0).TopTrimOptions, cPanel(index).FrameOptions)
                Else
                    options = cTile(index).TileOptions
                End If
                ' The catalog reader takes the codes separated by non-breaking spaces.
                If options <> "" Then PBComm.cCatalogReader.WriteOptionToTempFile(options.Replace(" ", ChrW(160)), optionFile)
            End If
            PBComm.cCatalogReader.GetCatalogReader(CatalogCode, FindPartNumber_Full(partNumber, width), replyFile, optionFile, runInsideProjectSpec)
            Application.DoEvents()
            ReadCatalogReply(index, IO.File.ReadAllLines(replyFile), isFrame, edition, topCap)
        Finally
            IO.File.Delete(replyFile)
            IO.File.Delete(optionFile)
        End Try
    End Sub

    ''' <summary>
    ''' Parses the reply (PN PD PL WT PZ IM CG VO, then per group a header G0=, G1=... and its options
    ''' PO OG ON OD OL) onto the part. Groups and options are 1-based in the arrays. An option "?" or
    ''' "??" is left to answer and makes the part incomplete. An empty reply (part not found) cancels
    ''' a new selection and clears an edited part; when editing, a found part with no options
    ''' leaves the part as it was.
    ''' </summary>
    Private Sub ReadCatalogReply(ByVal index As Integer, ByVal lines() As String, ByVal isFrame As Boolean, ByVal edition As Boolean, ByVal topCap As Boolean)
        Dim optionCount As Integer = lines.Count(Function(l) UCase(l).StartsWith("PO="))
        Dim groupCount As Integer = lines.Count(Function(l) l Like "[Gg]#=*")
        If edition Then
            If optionCount = 0 And lines.Length > 0 Then Exit Sub
        ElseIf lines.Length = 0 Then
            If Not isFrame Then IncompleteOptions(index, False, False)
            Cancel = True
            Exit Sub
        End If
        ' Options before any group header go into group 1.
        If optionCount > 0 And groupCount = 0 Then groupCount = 1

        Dim sif As New PBComm.cSifDataStructure.SifData
        ReDim sif.ONs(groupCount, optionCount), sif.ODs(groupCount, optionCount), sif.OGs(groupCount, optionCount), sif.OLs(groupCount, optionCount)
        Dim level(groupCount) As Integer
        Dim group, current As Integer
        Dim options As String = "", descriptions As String = ""
        Dim complete As Boolean = True
        For Each line As String In lines
            If line.Length < 3 Then Continue For
            Dim value As String = Trim(line.Substring(3))
            Select Case UCase(line.Substring(0, 3))
                Case "PD=" : sif.PD = value
                Case "PL=" : sif.PL = value
                Case "WT=" : sif.WT = value
                Case "PZ=" : sif.PZ = value
                Case "IM=" : sif.IM = value
                Case "CG=" : sif.CG = value
                Case "VO=" : sif.VO = value
                Case "G" & group & "="
                    group += 1
                    current = 0
                Case "PO="
                    If group = 0 Then group = 1
                    current += 1
                    level(group) = current
                Case "OG=" : sif.OGs(group, current) = value
                Case "ON="
                    sif.ONs(group, current) = value
                    options &= value & " "
                    If value = "??" Or value = "?" Then complete = False
                Case "OD="
                    sif.ODs(group, current) = value
                    descriptions &= value & " "
                Case "OL=" : sif.OLs(group, current) = value
            End Select
        Next

        If isFrame And topCap Then
            With cPanel(0)
                .TopTrimOption = sif
                .TopTrimON_Counter = optionCount
                .TopTrim_Gtable_Counter = groupCount
                .TopTrimON_Level = level
                .TopTrimOptions = options
                .TopTrimOptiondescriptions = descriptions
                If optionCount > 0 Then .TopTrimOptionComplete = complete
            End With
        ElseIf isFrame Then
            With cPanel(index)
                .sifData = sif
                .FrameON_Counter = optionCount
                .GTable_Counter = groupCount
                .FrameON_Level = level
                .FrameOptions = options
                .FrameOptionDescriptions = descriptions
                If optionCount > 0 Then .Complete = complete
            End With
        Else
            With cTile(index)
                .sifData = sif
                .TileON_Counter = optionCount
                .GTable_Counter = groupCount
                .TileON_Level = level
                .TileOptions = options
                .TileOptionDescriptions = descriptions
                If optionCount > 0 Then .Complete = complete
            End With
        End If
    End Sub
End Module
