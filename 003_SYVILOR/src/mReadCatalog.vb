' Fetches a catalog part's option data and stores it on a panel, on the top trim of panel 0, or on
' a tile. GetCatalogReader resolves the part number and writes any preset or stored option codes
' to one temp file. It then asks cCatalogReader to write the catalog's reply to a second temp file
' and passes both files to ReadCatalogTempFile. That parser sizes its arrays with OptionCount and
' GTableCount, reads the KEY=value lines into per-group option slots, deletes both files and
' copies the results onto the chosen item. The space-separated option strings it saves are what
' GetCatalogReader sends back when editing.
Option Explicit On
Imports PBComm

Module mReadCatalog

    ''' <summary>
    ''' Index selects the entry in cPanel or cTile. isFrame picks a panel over a tile, and topcap
    ''' together with isFrame targets panel 0's top trim. sP and sW go to FindPartNumber_Full to
    ''' form the part number. The temp files created here are deleted by ReadCatalogTempFile.
    ''' </summary>
    Public Sub GetCatalogReader(ByVal Index As Integer, ByVal sP As String, ByVal sW As String, Optional ByVal isFrame As Boolean = False, Optional ByVal EditOption As Boolean = False, Optional ByVal topcap As Boolean = False)
        ' GetTempFileName already creates the file; opening it with FileMode.Create and closing it
        ' at once leaves it empty for the catalog reader to fill.
        Dim sReplyFile As String = System.IO.Path.GetTempFileName
        Dim ofs1 As IO.FileStream = New IO.FileStream(sReplyFile, IO.FileMode.Create)

        Dim sOptionFile As String = System.IO.Path.GetTempFileName
        Dim ofs2 As IO.FileStream = New IO.FileStream(sOptionFile, IO.FileMode.Create)


        Dim sPartNumber As String = mPanelBuilder.FindPartNumber_Full(sP, sW)
        Dim sOptions As String = Nothing
        'reads the relavent part to a temp file
        ofs1.Close()
        ofs2.Close()

        ' For a new item, only an FT111 frame other than panel 0 gets preset options; every other
        ' new item starts with an empty option file.
        If Not EditOption Then
            'receive options selected as well as part number and read to a Temp file
            If isFrame And Not (topcap) Then
                If Index > 0 And cPanel(Index).Type = cCanvasPanel.PanelTypes.FT111 Then
                    ' The preset depends on the height of panel 0, not of the panel being added:
                    ' PH_42 and PH_53 give JL, and any other height gives LD.
                    Select Case cPanel(0).pHeight
                        Case cCanvasPanel.PanelHeights.PH_42, cCanvasPanel.PanelHeights.PH_53
                            sOptions = "JL "
                        Case Else
                            sOptions = "LD "
                    End Select
                    ' Spaces separating option codes are written as character 160 (non-breaking
                    ' space), so "JL " becomes JL followed by char 160.
                    sOptions = sOptions.Replace(" ", Convert.ToChar(160))
                    ' VB compares a String with Nothing as if Nothing were an empty string, so
                    ' writing is skipped only when there are no characters.
                    If sOptions <> Nothing Then
                        cCatalogReader.WriteOptionToTempFile(sOptions, sOptionFile)
                    End If
                End If
            End If
        Else
            ' When editing, the option string saved by ReadCatalogTempFile (each code followed by
            ' a space, e.g. "A B C ") is sent back so the catalog reader starts from the current
            ' choices.
            If isFrame = True Then
                If topcap = True Then
                    sOptions = cPanel(0).TopTrimOptions
                Else
                    sOptions = cPanel(Index).FrameOptions
                End If

            Else
                sOptions = cTile(Index).TileOptions
            End If
            sOptions = sOptions.Replace(" ", Convert.ToChar(160))
            If sOptions <> Nothing Then
                cCatalogReader.WriteOptionToTempFile(sOptions, sOptionFile)
            End If

        End If

        'receive options selected as well as part number and read to a Temp file
        Call cCatalogReader.GetCatalogReader(CatalogCode, sPartNumber, sReplyFile, sOptionFile, runInsideProjectSpec)
        ' Lets pending window messages run after the catalog call, before the reply is parsed.
        System.Windows.Forms.Application.DoEvents()
        'parse that file

        ReadCatalogTempFile(Index, sReplyFile, sOptionFile, isFrame, EditOption, topcap)

    End Sub


    ''' <summary>
    ''' Counts reply lines whose first three characters, uppercased and trimmed, are PO=. The result
    ''' is the total option count across all groups, which ReadCatalogTempFile uses to size its
    ''' arrays. Every line must be at least three characters long, because Substring(0, 3) needs
    ''' them.
    ''' </summary>
    Public Function OptionCount(ByVal sReplyFile As String) As Integer
        ' counts how many options are allowed for the part number selected

        Dim buffer As String
        Dim count As Integer
        Dim sTempBuffer As String
        Dim sr As New System.IO.StreamReader(sReplyFile)
        Do While sr.Peek() <> -1
            buffer = sr.ReadLine()
            sTempBuffer = Trim(UCase(buffer.Substring(0, 3)))

            Select Case sTempBuffer
                Case "PO="
                    count += 1
            End Select
        Loop
        sr.Close()
        Return count
    End Function

    ''' <summary>
    ''' Counts group header lines G0= through G9= in any order; ReadCatalogTempFile takes this as
    ''' the number of option groups. Lines must be at least three characters long, as in
    ''' OptionCount.
    ''' </summary>
    Public Function GTableCount(ByVal sReplyFile As String) As Integer
        ' counts how many option groups are shown

        Dim buffer As String
        Dim count As Integer
        Dim sTempBuffer As String
        Dim sr As New System.IO.StreamReader(sReplyFile)
        Do While sr.Peek() <> -1
            buffer = sr.ReadLine()
            sTempBuffer = Trim(UCase(buffer.Substring(0, 3)))
            Select Case sTempBuffer
                Case "G0=", "G1=", "G2=", "G3=", "G4=", "G5=", "G6=", "G7=", "G8=", "G9="
                    count += 1
            End Select
        Loop
        sr.Close()
        Return count

    End Function


    ''' <summary>
    ''' Parses the reply in sReplyFile and writes part data and options to the item chosen by
    ''' isFrame, topcap and Index. Both temp files are deleted on every path, including the early
    ''' exits.
    ''' </summary>
    Public Sub ReadCatalogTempFile(ByVal Index As Integer, ByVal sReplyFile As String, ByVal sOptionFile As String, ByVal isFrame As Boolean, Optional ByVal editOption As Boolean = False, Optional topcap As Boolean = False)
        Dim iOptions As Integer = OptionCount(sReplyFile)
        Dim iGTables As Integer = GTableCount(sReplyFile)
        ' Options listed without any G header still need one group slot, because the PO= case
        ' opens group 1 for them.
        If iOptions > 0 Then
            If Not iGTables > 0 Then
                iGTables = 1
            End If
        End If

        Dim sr As New System.IO.StreamReader(sReplyFile)
        If Not editOption Then
            ' An empty reply for a new item sets the shared Cancel flag; for a tile,
            ' IncompleteOptions is called first.
            If sr.Peek = -1 Then
                ' if there are no options for the option group selected for a frame or floor return a cancel
                If Not isFrame Then
                    IncompleteOptions(Index, False, False)
                End If
                Cancel = True
                sr.Close() : System.IO.File.Delete(sReplyFile) : System.IO.File.Delete(sOptionFile)
                Exit Sub
            End If
        Else
            ' When editing, a part with no options leaves the item's stored data unchanged; a part
            ' not found (empty reply) clears it.
            If iOptions = 0 And sr.Peek <> -1 Then
                sr.Close() : System.IO.File.Delete(sReplyFile) : System.IO.File.Delete(sOptionFile)
                Exit Sub
            End If
        End If


        Dim buffer As String
        Dim sTempBuffer As String
        Dim sPN As String = Nothing
        Dim sPD As String = Nothing
        Dim sPL As String = Nothing
        Dim sWT As String = Nothing
        Dim sPZ As String = Nothing
        Dim sIM As String = Nothing
        Dim sCG As String = Nothing
        Dim sVO As String = Nothing
        ' Arrays are indexed (group, option) with inclusive upper bounds, and index 0 of each
        ' dimension stays unused because counting starts at 1. The option dimension uses the total
        ' count, so any single group fits.
        Dim sOn(iGTables, iOptions) As String
        Dim sOD(iGTables, iOptions) As String
        Dim sOG(iGTables, iOptions) As String
        Dim sOL(iGTables, iOptions) As String
        Dim iCurrent As Integer, igtableCurr As Integer
        Dim iGtable As Integer
        Dim IOptNumber As Integer
        Dim iONLevel(iGTables) As Integer

        Try
            Do While sr.Peek() <> -1
                buffer = sr.ReadLine
                ' Each line is a three-character key followed by its value. The value is trimmed;
                ' the key is trimmed and uppercased before matching.
                sTempBuffer = Trim(buffer.Substring(3))
                buffer = Trim(UCase(buffer.Substring(0, 3)))
                Select Case buffer
                    Case "PN="
                        sPN = sTempBuffer
                    Case "PD="
                        sPD = sTempBuffer
                    Case "PL="
                        sPL = sTempBuffer
                    Case "WT="
                        sWT = sTempBuffer
                    Case "PZ="
                        sPZ = sTempBuffer
                    Case "IM="
                        sIM = sTempBuffer
                    Case "CG="
                        sCG = sTempBuffer
                    Case "VO="
                        sVO = sTempBuffer
                    ' Matches only the header whose digit equals the number of groups seen so far,
                    ' so G0= opens group 1, G1= opens group 2, and so on. A header out of sequence
                    ' matches nothing, and the options after it stay in the previous group.
                    Case "G" & iGtable & "="
                        iGtable += 1
                        igtableCurr = iGtable
                        iCurrent = 0
                    ' Each PO= starts the next option in the current group, and the following ON=,
                    ' OD=, OG= and OL= lines fill that slot. iONLevel keeps the last option
                    ' number, which is the group's option count.
                    Case "PO="
                        iCurrent += 1
                        If igtableCurr = 0 Then
                            iGtable += 1
                            igtableCurr = iGtable
                        End If
                        iONLevel(igtableCurr) = iCurrent
                    Case "OG="
                        sOG(igtableCurr, iCurrent) = sTempBuffer
                    Case "ON="
                        sOn(igtableCurr, iCurrent) = sTempBuffer
                    Case "OD="
                        sOD(igtableCurr, iCurrent) = sTempBuffer
                    Case "OL="
                        sOL(igtableCurr, iCurrent) = sTempBuffer
                End Select
            Loop

        Catch ex As Exception
            ' A read error is shown to the user, and whatever was parsed before it is still stored
            ' below.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Reading Catalog")
        Finally
            sr.Close()
            System.IO.File.Delete(sReplyFile)
            System.IO.File.Delete(sOptionFile)
        End Try


        ' Example: the reply G0=, PO=, ON=A, PO=, ON=B, G1=, PO=, ON=C gives iOptions 3 and
        ' iGTables 2. Group 1 holds A and B, group 2 holds C, and the saved option string is "A B
        ' C ".
        If isFrame Then
            If topcap Then
                ' Top trim data always goes on panel 0, whatever Index is. ReDim without Preserve
                ' clears the old option arrays before they are refilled.
                With cPanel(0)
                    .TopTrimOption.PD = sPD
                    .TopTrimOption.PL = sPL
                    .TopTrimOption.WT = sWT
                    .TopTrimOption.PZ = sPZ
                    .TopTrimOption.IM = sIM
                    .TopTrimOption.CG = sCG
                    .TopTrimOption.VO = sVO
                    .TopTrimON_Counter = iOptions
                    .TopTrim_Gtable_Counter = iGTables
                    .TopTrimOptions = ""
                    .TopTrimOptiondescriptions = ""
                    ReDim .TopTrimON_Level(iGTables)
                    ReDim .TopTrimOption.ONs(iGTables, iOptions)
                    ReDim .TopTrimOption.ODs(iGTables, iOptions)
                    ReDim .TopTrimOption.OGs(iGTables, iOptions)
                    ReDim .TopTrimOption.OLs(iGTables, iOptions)

                    ' TopTrimOptionComplete is only set to True here, so with no options it keeps
                    ' its previous value. Any option code of ? or ?? then sets it to False.
                    If iOptions > 0 Then .TopTrimOptionComplete = True
                    For IGTCounter As Integer = 1 To .TopTrim_Gtable_Counter
                        .TopTrimON_Level(IGTCounter) = iONLevel(IGTCounter)
                        For IOptNumber = 1 To .TopTrimON_Level(IGTCounter)
                            ' need to create this variable to check option in later processing.
                            .TopTrimOption.ONs(IGTCounter, IOptNumber) = sOn(IGTCounter, IOptNumber)

                            ' need to see if option is complete or not, this is for the unknown option catalog part number.
                            If .TopTrimOption.ONs(IGTCounter, IOptNumber) = "??" Or .TopTrimOption.ONs(IGTCounter, IOptNumber) = "?" Then .TopTrimOptionComplete = False
                            .TopTrimOption.ODs(IGTCounter, IOptNumber) = sOD(IGTCounter, IOptNumber)
                            .TopTrimOption.OGs(IGTCounter, IOptNumber) = sOG(IGTCounter, IOptNumber)
                            .TopTrimOption.OLs(IGTCounter, IOptNumber) = sOL(IGTCounter, IOptNumber)
                            .TopTrimOptions = .TopTrimOptions + sOn(IGTCounter, IOptNumber) + " "
                            .TopTrimOptiondescriptions = .TopTrimOptiondescriptions + sOD(IGTCounter, IOptNumber) + " "


                        Next
                    Next
                End With
            Else

                With cPanel(Index)
                    .sifData.PD = sPD
                    .sifData.PL = sPL
                    .sifData.WT = sWT
                    .sifData.PZ = sPZ
                    .sifData.IM = sIM
                    .sifData.CG = sCG
                    .sifData.VO = sVO
                    .FrameON_Counter = iOptions
                    .GTable_Counter = iGTables
                    .FrameOptions = ""
                    .FrameOptionDescriptions = ""
                    ReDim .FrameON_Level(iGTables)
                    ReDim .sifData.ONs(iGTables, iOptions)
                    ReDim .sifData.ODs(iGTables, iOptions)
                    ReDim .sifData.OGs(iGTables, iOptions)
                    ReDim .sifData.OLs(iGTables, iOptions)
                    ' With no groups, the counters and cleared arrays are still stored, but
                    ' Complete keeps its previous value.
                    If .GTable_Counter > 0 Then
                        If iOptions > 0 Then .Complete = True
                        For IGTCounter As Integer = 1 To .GTable_Counter
                            .FrameON_Level(IGTCounter) = iONLevel(IGTCounter)
                            For IOptNumber = 1 To .FrameON_Level(IGTCounter)
                                ' need to create this variable to check option in later processing.
                                .sifData.ONs(IGTCounter, IOptNumber) = sOn(IGTCounter, IOptNumber)

                                ' need to see if option is complete or not, this is for the unknown option catalog part number.
                                If .sifData.ONs(IGTCounter, IOptNumber) = "??" Or .sifData.ONs(IGTCounter, IOptNumber) = "?" Then .Complete = False
                                .sifData.ODs(IGTCounter, IOptNumber) = sOD(IGTCounter, IOptNumber)
                                .FrameOptions = .FrameOptions + sOn(IGTCounter, IOptNumber) + " "
                                .FrameOptionDescriptions = .FrameOptionDescriptions + sOD(IGTCounter, IOptNumber) + " "
                                .sifData.OGs(IGTCounter, IOptNumber) = sOG(IGTCounter, IOptNumber)
                                .sifData.OLs(IGTCounter, IOptNumber) = sOL(IGTCounter, IOptNumber)
                            Next
                        Next
                    End If
                End With

            End If
        Else
            With cTile(Index)
                .sifData.PD = sPD
                .sifData.PL = sPL
                .sifData.WT = sWT
                .sifData.PZ = sPZ
                .sifData.IM = sIM
                .sifData.CG = sCG
                .sifData.VO = sVO
                .TileON_Counter = iOptions
                .GTable_Counter = iGTables
                .TileOptionDescriptions = ""
                .TileOptions = ""

                ReDim .TileON_Level(iGTables)
                ReDim .sifData.ONs(iGTables, iOptions)
                ReDim .sifData.ODs(iGTables, iOptions)
                ReDim .sifData.OGs(iGTables, iOptions)
                ReDim .sifData.OLs(iGTables, iOptions)

                ' As for frames, Complete becomes True when there are options and False again if
                ' any option code is ? or ??.
                If .GTable_Counter > 0 Then
                    If iOptions > 0 Then .Complete = True
                    For IGTCounter As Integer = 1 To .GTable_Counter
                        .TileON_Level(IGTCounter) = iONLevel(IGTCounter)
                        For IOptNumber = 1 To iONLevel(IGTCounter)
                            .sifData.OGs(IGTCounter, IOptNumber) = sOG(IGTCounter, IOptNumber)
                            .sifData.ONs(IGTCounter, IOptNumber) = sOn(IGTCounter, IOptNumber)
                            ' need to see if option is complete or not, this is for the unknown option catalog part number.
                            If .sifData.ONs(IGTCounter, IOptNumber) = "??" Or .sifData.ONs(IGTCounter, IOptNumber) = "?" Then .Complete = False

                            .sifData.ODs(IGTCounter, IOptNumber) = sOD(IGTCounter, IOptNumber)
                            .sifData.OLs(IGTCounter, IOptNumber) = sOL(IGTCounter, IOptNumber)
                            ' TileOptions is the space-terminated string that GetCatalogReader
                            ' sends back when this tile is edited.
                            .TileOptions = .TileOptions + sOn(IGTCounter, IOptNumber) + " "

                            .TileOptionDescriptions = .TileOptionDescriptions + sOD(IGTCounter, IOptNumber) + " "
                        Next
                    Next
                End If
            End With
        End If
    End Sub

End Module
