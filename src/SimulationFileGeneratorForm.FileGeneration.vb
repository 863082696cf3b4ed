' Builds XML setup files that pair victim links with interferer links, in one of three modes
' chosen by SFCGtype: nominal (both sides from loaded link files), SFCG victim, or SFCG
' interferer. For each victim, either every interferer goes into one combined file
' (multi-interferer checked and more than one interferer) or one file is written per interferer.
' Each file starts from a fresh DataSet initialised by DSMgmModule.initDS, gets general info, a
' VTVR link and an ITIR link, is named "I_<interferer>-V_<victim>.xml", and is recorded in
' outputFileList. logfile.txt is rewritten after each file. The SFCG modes first stamp MLTAN and
' earth-station reference values, read from the first file of the other side, into every SFCGlink
' row.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Card

Partial Public Class SimulationFileGeneratorForm
    Inherits DevExpress.XtraEditors.XtraForm

    'GENERATE SETUP FROM SFCG FILES

    Private Function GenerateFiles(ByVal OutputFolderPath As String) As List(Of String())

        ' Interferer entries handed to the ITIR-link builders. In nominal and victim modes each
        ' entry is {Filepath, Type, SubsetID}; in interferer mode it is only an SFCGlink row index
        ' as text. The list is reused and cleared before each setup file.
        Dim ITIRLink As New List(Of String())
        Dim ds_setupFile As DataSet
        Dim filepath_setupFile As String
        Dim filepath_VictimSetup As String
        ' Each entry is {full output path, SFCG link name or ""}. WriteSummary prints the link
        ' name only when the second element is not empty.
        Dim outputFileList As New List(Of String())
        ' Collects warnings added by the SFCG module calls; WriteSummary prints element (1) of
        ' each entry.
        Dim warningList As New List(Of String())


        ' Any SFCGtype other than empty, "VICTIM" or "INTERFERER" matches no branch, so no file is
        ' written and an empty list is returned.
        If SFCGtype = String.Empty Then
            'NOMINAL MODE

            For i As Integer = 0 To VictimFilesTable.Rows.Count - 1
                filepath_VictimSetup = VictimFilesTable.Rows(i).Item("Filepath").ToString

                ' Example with 2 victims and 3 interferers: checked gives 2 files, one per victim,
                ' each holding all 3 interferers; unchecked gives 6 files. With exactly one
                ' interferer the else branch runs even when checked, so the file is named after
                ' that interferer's LinkName instead of InterferersName.
                If InterfererFilesTable.Rows.Count > 1 And MultiInterfererButton.Checked = True Then
                    '(N)-1
                    ITIRLink.Clear()

                    For x As Integer = 0 To InterfererFilesTable.Rows.Count - 1

                        ITIRLink.Add(New String() {STRParameterToString(InterfererFilesTable.Rows(x), "Filepath"),
                                                    STRParameterToString(InterfererFilesTable.Rows(x), "Type"),
                                                    STRParameterToString(InterfererFilesTable.Rows(x), "SubsetID")})

                    Next

                    ' A new DataSet per output file keeps tables from the previous file out of
                    ' this one.
                    ds_setupFile = New DataSet
                    DSMgmModule.initDS(ds_setupFile)

                    LinkSetupMgmModule.addGeneralInfo(ds_setupFile, filepath_VictimSetup, TimeFrameOverride)
                    LinkSetupMgmModule.AddVTVRLink(ds_setupFile, filepath_VictimSetup)
                    LinkSetupMgmModule.AddITIRLink(ds_setupFile, ITIRLink)

                    ' The combined file covers every interferer, so it takes the group name from
                    ' the InterferersName text box; for example "I_Group-V_LinkA" becomes
                    ' "I_Group-V_LinkA.xml" after FixExtension_DotsAllowed.
                    filepath_setupFile = "I_" + InterferersName.Text + "-V_" + VictimFilesTable.Rows(i).Item("LinkName").ToString
                    FixExtension_DotsAllowed(filepath_setupFile, "xml")
                    WriteXML(ds_setupFile, OutputFolderPath + "\" + filepath_setupFile)
                    outputFileList.Add(New String() {OutputFolderPath + "\" + filepath_setupFile, ""})

                    ' The whole log is regenerated inside the loop, so after each write it lists
                    ' every file produced so far.
                    WriteSummary(OutputFolderPath + "\logfile.txt", outputFileList, warningList)

                Else
                    'N-1
                    For j As Integer = 0 To InterfererFilesTable.Rows.Count - 1

                        ' Cleared on every pass so that each file holds exactly one interferer
                        ' entry.
                        ITIRLink.Clear()

                        ITIRLink.Add(New String() {STRParameterToString(InterfererFilesTable.Rows(j), "Filepath"),
                                                STRParameterToString(InterfererFilesTable.Rows(j), "Type"),
                                                STRParameterToString(InterfererFilesTable.Rows(j), "SubsetID")})

                        ds_setupFile = New DataSet
                        DSMgmModule.initDS(ds_setupFile)

                        LinkSetupMgmModule.addGeneralInfo(ds_setupFile, filepath_VictimSetup, TimeFrameOverride)
                        LinkSetupMgmModule.AddVTVRLink(ds_setupFile, filepath_VictimSetup)
                        LinkSetupMgmModule.AddITIRLink(ds_setupFile, ITIRLink)

                        filepath_setupFile = "I_" + InterfererFilesTable.Rows(j).Item("LinkName").ToString + "-V_" + VictimFilesTable.Rows(i).Item("LinkName").ToString

                        FixExtension_DotsAllowed(filepath_setupFile, "xml")
                        WriteXML(ds_setupFile, OutputFolderPath + "\" + filepath_setupFile)
                        outputFileList.Add(New String() {OutputFolderPath + "\" + filepath_setupFile, ""})

                        WriteSummary(OutputFolderPath + "\logfile.txt", outputFileList, warningList)

                    Next

                End If

            Next


        ElseIf SFCGtype = "VICTIM" Then

            'SFCG DRIVEN - SFCG VICTIM FILE
            'GET SFCG SATELLITE INFORMATION
            Dim SFGSatelliteAntennaParameters As DataTable = Nothing
            ' The antenna table starts as Nothing and is given to this call with True for the
            ' victim case; the later addVTVRLink_SFCG calls use whatever it holds afterwards.
            SFCGModule.setSFCGSatelliteAntenna(SFGSatelliteAntennaParameters, SFCGds, SFCGlink, True)

            'WRITE SFCG SATELLITE ANTENNA PARAMETERS INTO SFCG LINK TABLE
            Dim SFCGMLTANref As String = getMLTANref()
            ' Element 0 is longitude and element 1 latitude. Both are formatted "##0.000" in en-US
            ' culture, so the decimal separator is always a dot: 7.5 gives "7.500" and -123.45678
            ' gives "-123.457".
            Dim SFCGESLocationRes As Double() = getESLocationRef()

            ' The same reference values go into every SFCG link row before any file is generated,
            ' so all files in this run share them.
            For iSFCG As Integer = 0 To SFCGlink.Rows.Count - 1
                SFCGlink.Rows(iSFCG).Item("MLTANreference") = SFCGMLTANref
                SFCGlink.Rows(iSFCG).Item("ESLongitudeReference") = SFCGESLocationRes(0).ToString("##0.000", FormatAndConstantModule.culture_enUS)
                SFCGlink.Rows(iSFCG).Item("ESLatitudeReference") = SFCGESLocationRes(1).ToString("##0.000", FormatAndConstantModule.culture_enUS)
            Next

            'GENERATE ALL FILES
            For i As Integer = 0 To SFCGlink.Rows.Count - 1

                If InterfererFilesTable.Rows.Count > 1 And MultiInterfererButton.Checked = True Then
                    '(N)-1
                    ITIRLink.Clear()

                    For x As Integer = 0 To InterfererFilesTable.Rows.Count - 1

                        ITIRLink.Add(New String() {STRParameterToString(InterfererFilesTable.Rows(x), "Filepath"),
                                                STRParameterToString(InterfererFilesTable.Rows(x), "Type"),
                                                STRParameterToString(InterfererFilesTable.Rows(x), "SubsetID")})
                    Next

                    ds_setupFile = New DataSet
                    DSMgmModule.initDS(ds_setupFile)
                    ' TimeFrameOverride always uses its first row, but
                    ' InterferenceCriteriaOverride is indexed by the SFCG link row, so it needs at
                    ' least as many rows as SFCGlink.
                    SFCGModule.addGeneralInfo_SFCG(ds_setupFile, TimeFrameOverride.Rows(0), InterferenceCriteriaOverride.Rows(i))
                    SFCGModule.addVTVRLink_SFCG(ds_setupFile, SFCGds, SFCGlink.Rows(i), SFGSatelliteAntennaParameters, warningList)
                    LinkSetupMgmModule.addITIRLink(ds_setupFile, ITIRLink)

                    filepath_setupFile = "I_" + InterferersName.Text + "-V_" + SFCGlink.Rows(i).Item("LinkName").ToString
                    FixExtension_DotsAllowed(filepath_setupFile, "xml")
                    WriteXML(ds_setupFile, OutputFolderPath + "\" + filepath_setupFile)
                    ' Stores the row's SFCGLink value so the log can show which SFCG link produced
                    ' the file.
                    outputFileList.Add(New String() {OutputFolderPath + "\" + filepath_setupFile, STRParameterToString(SFCGlink.Rows(i), "SFCGLink")})

                    WriteSummary(OutputFolderPath + "\logfile.txt", outputFileList, warningList)

                Else
                    'N-1
                    For j As Integer = 0 To InterfererFilesTable.Rows.Count - 1

                        ITIRLink.Clear()

                        ITIRLink.Add(New String() {STRParameterToString(InterfererFilesTable.Rows(j), "Filepath"),
                                                STRParameterToString(InterfererFilesTable.Rows(j), "Type"),
                                                STRParameterToString(InterfererFilesTable.Rows(j), "SubsetID")})

                        ds_setupFile = New DataSet
                        DSMgmModule.initDS(ds_setupFile)

                        SFCGModule.addGeneralInfo_SFCG(ds_setupFile, TimeFrameOverride.Rows(0), InterferenceCriteriaOverride.Rows(i))
                        SFCGModule.addVTVRLink_SFCG(ds_setupFile, SFCGds, SFCGlink.Rows(i), SFGSatelliteAntennaParameters, warningList)
                        LinkSetupMgmModule.addITIRLink(ds_setupFile, ITIRLink)

                        filepath_setupFile = "I_" + InterfererFilesTable.Rows(j).Item("LinkName").ToString + "-V_" + SFCGlink.Rows(i).Item("LinkName").ToString
                        FixExtension_DotsAllowed(filepath_setupFile, "xml")
                        WriteXML(ds_setupFile, OutputFolderPath + "\" + filepath_setupFile)
                        outputFileList.Add(New String() {OutputFolderPath + "\" + filepath_setupFile, STRParameterToString(SFCGlink.Rows(i), "SFCGLink")})

                        WriteSummary(OutputFolderPath + "\logfile.txt", outputFileList, warningList)

                    Next

                End If

            Next

        ElseIf SFCGtype = "INTERFERER" Then

            'SFCG DRIVEN - SFCG INTERFERER FILE
            'GET SFCG SATELLITE INFORMATION
            Dim SFGSatelliteAntennaParameters As DataTable = Nothing
            ' False selects the interferer-side antenna lookup, matching True in the victim
            ' branch.
            SFCGModule.setSFCGSatelliteAntenna(SFGSatelliteAntennaParameters, SFCGds, SFCGlink, False)

            'WRITE SFCG SATELLITE ANTENNA PARAMETERS INTO SFCG LINK TABLE
            Dim SFCGMLTANref As String = getMLTANref()
            Dim SFCGESLocationRes As Double() = getESLocationRef()

            For iSFCG As Integer = 0 To SFCGlink.Rows.Count - 1
                SFCGlink.Rows(iSFCG).Item("MLTANreference") = SFCGMLTANref
                SFCGlink.Rows(iSFCG).Item("ESLongitudeReference") = SFCGESLocationRes(0).ToString("##0.000", FormatAndConstantModule.culture_enUS)
                SFCGlink.Rows(iSFCG).Item("ESLatitudeReference") = SFCGESLocationRes(1).ToString("##0.000", FormatAndConstantModule.culture_enUS)
            Next

            'GENERATE ALL FILES
            For i As Integer = 0 To VictimFilesTable.Rows.Count - 1

                filepath_VictimSetup = VictimFilesTable.Rows(i).Item("Filepath").ToString

                ' Here the interferers come from the SFCG links, so the combine test counts
                ' SFCGlink rows instead of interferer files.
                If SFCGlink.Rows.Count > 1 And MultiInterfererButton.Checked = True Then
                    '(N)-1
                    ITIRLink.Clear()

                    ' Only row indices are passed; addITIRLink_SFCG also receives the whole
                    ' SFCGlink table, and each index selects its row there. Example: 3 links give
                    ' {"0"}, {"1"}, {"2"}.
                    For j As Integer = 0 To SFCGlink.Rows.Count - 1
                        ITIRLink.Add(New String() {j.ToString})
                    Next

                    ds_setupFile = New DataSet
                    DSMgmModule.initDS(ds_setupFile)

                    LinkSetupMgmModule.addGeneralInfo(ds_setupFile, filepath_VictimSetup, TimeFrameOverride)
                    LinkSetupMgmModule.AddVTVRLink(ds_setupFile, filepath_VictimSetup)
                    SFCGModule.addITIRLink_SFCG(ds_setupFile, SFCGds, ITIRLink, SFCGlink, SFGSatelliteAntennaParameters, SFCGpath, warningList)

                    filepath_setupFile = "I_" + InterferersName.Text + "-V_" + VictimFilesTable.Rows(i).Item("LinkName").ToString
                    FixExtension_DotsAllowed(filepath_setupFile, "xml")
                    WriteXML(ds_setupFile, OutputFolderPath + "\" + filepath_setupFile)
                    ' A combined file spans several SFCG links, so no single link name is stored.
                    ' In this mode WriteSummary lists the player IDs and link of every SFCGlink
                    ' row instead.
                    outputFileList.Add(New String() {OutputFolderPath + "\" + filepath_setupFile, ""})

                    WriteSummary(OutputFolderPath + "\logfile.txt", outputFileList, warningList)

                Else
                    'N-1
                    For j As Integer = 0 To SFCGlink.Rows.Count - 1
                        ITIRLink.Clear()
                        ' One index per file, so each file holds exactly one SFCG interferer link.
                        ITIRLink.Add(New String() {j.ToString})

                        ds_setupFile = New DataSet
                        DSMgmModule.initDS(ds_setupFile)

                        LinkSetupMgmModule.addGeneralInfo(ds_setupFile, filepath_VictimSetup, TimeFrameOverride)
                        LinkSetupMgmModule.AddVTVRLink(ds_setupFile, filepath_VictimSetup)
                        SFCGModule.addITIRLink_SFCG(ds_setupFile, SFCGds, ITIRLink, SFCGlink, SFGSatelliteAntennaParameters, SFCGpath, warningList)

                        filepath_setupFile = "I_" + SFCGlink.Rows(j).Item("LinkName").ToString + "-V_" + VictimFilesTable.Rows(i).Item("LinkName").ToString
                        FixExtension_DotsAllowed(filepath_setupFile, "xml")
                        WriteXML(ds_setupFile, OutputFolderPath + "\" + filepath_setupFile)
                        outputFileList.Add(New String() {OutputFolderPath + "\" + filepath_setupFile, STRParameterToString(SFCGlink.Rows(j), "SFCGLink")})

                        WriteSummary(OutputFolderPath + "\logfile.txt", outputFileList, warningList)

                    Next

                End If

            Next

        End If

        ' Outside the "INTERFERER" branch, the second element of each entry holds a link name only
        ' for SFCG victim files and is "" for nominal files.
        Return outputFileList

    End Function
    ''' <summary>
    ''' Rewrites the ByRef name so it ends with the given extension, while keeping dots inside the
    ''' name. Only a final dot segment of exactly three characters counts as an extension. "a.b.txt"
    ''' becomes "a.b.xml", "a.b.c" becomes "a.b.c.xml", "name" becomes "name.xml", and "x.xml" is
    ''' left unchanged.
    ''' </summary>
    Private Sub FixExtension_DotsAllowed(ByRef filename As String, ByVal ExtToCheck As String)

        'ensure filename is not multiple dot (.)
        'and end with correct extension

        Dim filenameArray As String() = filename.Split(".".ToCharArray)
        Dim filenameR As String = ""

        ' More than one element means the name contains at least one dot.
        If filenameArray.Count > 1 Then

            If filenameArray(filenameArray.Count - 1).Length = 3 Then

                If filenameArray(filenameArray.Count - 1) = ExtToCheck Then
                Else
                    ' Rebuilds every segment except the last, each followed by a dot, so only the
                    ' three-character extension is replaced.
                    For i As Integer = 0 To filenameArray.Count - 2
                        filenameR += filenameArray(i) + "."
                    Next
                    filenameR = Trim(filenameR) + ExtToCheck
                    filename = filenameR
                End If
            Else
                filename = Trim(filename) + "." + ExtToCheck
            End If
        Else
            filename = Trim(filename) + "." + ExtToCheck
        End If

    End Sub
    ''' <summary>
    ''' Overwrites the file at filepath on every call. It writes the victim files, the interferer
    ''' files, the generated outputs, extra SFCG details in interferer mode, and then any warnings.
    ''' </summary>
    Private Sub WriteSummary(ByVal filepath As String, ByVal outputFileList As List(Of String()), ByVal warningList As List(Of String()))
        Dim strWriter As New StreamWriter(filepath)
        strWriter.WriteLine("    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''")
        strWriter.WriteLine("    '                             SETFILE GENERATION LOGFILE                                '")
        strWriter.WriteLine("    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''")
        strWriter.WriteLine("")
        strWriter.WriteLine("")

        'VICTIM FILES
        strWriter.WriteLine("VICTIM FILE(s):")
        strWriter.WriteLine("----------------------------------------------------------")
        For i As Integer = 0 To VictimFilesTable.Rows.Count - 1
            strWriter.WriteLine(STRParameterToString(VictimFilesTable.Rows(i), "Name") + "      Type: " + STRParameterToString(VictimFilesTable.Rows(i), "Type"))
        Next
        strWriter.WriteLine("")
        strWriter.WriteLine("")

        'INTERFERER FILES
        strWriter.WriteLine("INTERFERER FILE(s):")
        strWriter.WriteLine("----------------------------------------------------------")
        For i As Integer = 0 To InterfererFilesTable.Rows.Count - 1
            strWriter.WriteLine(STRParameterToString(InterfererFilesTable.Rows(i), "Name") + "      Type: " + STRParameterToString(InterfererFilesTable.Rows(i), "Type"))
        Next
        strWriter.WriteLine("")
        strWriter.WriteLine("")

        'OUTPUT FILES GENERATED
        If outputFileList.Count = 1 Then
            strWriter.WriteLine(outputFileList.Count.ToString + " OUTPUT FILE GENERATED:")
        End If
        If outputFileList.Count > 1 Then
            strWriter.WriteLine(outputFileList.Count.ToString + " OUTPUT FILES GENERATED:")
        End If
        ' With an empty output list neither count heading is written; only this separator appears.
        strWriter.WriteLine("----------------------------------------------------------")
        For k As Integer = 0 To outputFileList.Count - 1
            If outputFileList.Item(k)(1) <> "" Then
                ' PadRight(50) lines up the SFCG LINK column; longer names are not cut and push
                ' the column right.
                strWriter.WriteLine(GetFilenameFromFilePath(outputFileList.Item(k)(0)).PadRight(50) + "    SFCG LINK: " + outputFileList.Item(k)(1))
            Else
                strWriter.WriteLine(GetFilenameFromFilePath(outputFileList.Item(k)(0)))
            End If
        Next
        strWriter.WriteLine("")
        strWriter.WriteLine("")

        'IF SFCG MODE CONVERSION
        If SFCGtype = "INTERFERER" Then
            'JSON LINK REFERENCE IF MANY JSON LINKS HAVE BEEN CONVERTED TO 1 XML SETFILE
            If MultiInterfererButton.Checked = True Then

                ' Written only in interferer mode with multi-interferer checked. Each line gives
                ' Player 1 ID, Player 2 ID and SFCGLink for one SFCGlink row, because a combined
                ' file's name does not show which links it contains.
                strWriter.WriteLine("PLAYER ID  - SFCG LINK")
                strWriter.WriteLine("----------------------------------------------------------")
                For i As Integer = 0 To SFCGlink.Rows.Count - 1
                    strWriter.WriteLine(STRParameterToString(SFCGlink.Rows(i), "Player 1 ID") + " " + STRParameterToString(SFCGlink.Rows(i), "Player 2 ID") + "      " + STRParameterToString(SFCGlink.Rows(i), "SFCGLink"))
                Next
                strWriter.WriteLine("")
                strWriter.WriteLine("")

            End If

            ' Each subset entry is followed by a blank line, and the section is left out when the
            ' list is empty.
            Dim SubsetsList As List(Of String) = SFCGModule.getSubsetLists(SFCGlink)
            If SubsetsList.Count > 0 Then
                strWriter.WriteLine("SUBSETs")
                strWriter.WriteLine("----------------------------------------------------------")
                For i As Integer = 0 To SubsetsList.Count - 1
                    strWriter.WriteLine(SubsetsList(i))
                    strWriter.WriteLine("")
                Next
                strWriter.WriteLine("")
                strWriter.WriteLine("")

            End If

        End If

        'WARNING LIST CONVERSION
        If warningList.Count > 0 Then
            strWriter.WriteLine("SFCG CONVERSION - WARNINGS")
            strWriter.WriteLine("----------------------------------------------------------")
            For i As Integer = 0 To warningList.Count - 1
                ' Only element (1) of each warning entry is printed.
                strWriter.WriteLine(warningList.Item(i)(1))
            Next
        End If

        strWriter.Close()

    End Sub

    ''' <summary>
    ''' Gets the MLTAN reference from the first file of the non-SFCG side: the first victim file in
    ''' interferer mode, the first interferer file in victim mode. Returns TXMLTAN when TXSSO is
    ''' true, otherwise RXMLTAN when RXSSO is true, otherwise "N/A".
    ''' </summary>
    Private Function getMLTANref() As String

        Dim resultString As String

        'LOAD FIRST LINK FILE
        Dim ds As New DataSet
        Dim dr As DataRow = Nothing
        If SFCGtype = "INTERFERER" Then
            DSMgmModule.ReadXML(ds, VictimFilesTable.Rows(0).Item("Filepath").ToString)
            ' The typed table is checked second, so a "VTVRLink" table wins over a plain "Link"
            ' table when both exist. Either way only its first row is read.
            If ds.Tables.Contains("Link") Then dr = ds.Tables("Link").Rows(0)
            If ds.Tables.Contains("VTVRLink") Then dr = ds.Tables("VTVRLink").Rows(0)
        ElseIf SFCGtype = "VICTIM" Then
            DSMgmModule.ReadXML(ds, InterfererFilesTable.Rows(0).Item("Filepath").ToString)
            If ds.Tables.Contains("Link") Then dr = ds.Tables("Link").Rows(0)
            If ds.Tables.Contains("ITIRLink") Then dr = ds.Tables("ITIRLink").Rows(0)

        End If
        If STRParameterToBOOLEAN(dr, "TXSSO") Then
            resultString = STRParameterToString(dr, "TXMLTAN")
        ElseIf STRParameterToBOOLEAN(dr, "RXSSO") Then
            resultString = STRParameterToString(dr, "RXMLTAN")
        Else
            resultString = "N/A"
        End If

        Return resultString

    End Function
    ''' <summary>
    ''' Uses the same first-file and table choice as getMLTANref. Returns {longitude, latitude} of
    ''' whichever player has type "ES", checking the transmitter first.
    ''' </summary>
    Private Function getESLocationRef() As Double()

        Dim resultString As Double()

        'LOAD FIRST LINK FILE
        Dim ds As New DataSet
        Dim dr As DataRow = Nothing
        If SFCGtype = "INTERFERER" Then
            DSMgmModule.ReadXML(ds, VictimFilesTable.Rows(0).Item("Filepath").ToString)
            If ds.Tables.Contains("Link") Then dr = ds.Tables("Link").Rows(0)
            If ds.Tables.Contains("VTVRLink") Then dr = ds.Tables("VTVRLink").Rows(0)
        ElseIf SFCGtype = "VICTIM" Then
            DSMgmModule.ReadXML(ds, InterfererFilesTable.Rows(0).Item("Filepath").ToString)
            If ds.Tables.Contains("Link") Then dr = ds.Tables("Link").Rows(0)
            If ds.Tables.Contains("ITIRLink") Then dr = ds.Tables("ITIRLink").Rows(0)

        End If
        If STRParameterToString(dr, "TXPlayerType") = "ES" Then
            resultString = New Double() {DBLParameterToDBL(dr, "TXLongitude"), DBLParameterToDBL(dr, "TXLatitude")}
        ElseIf STRParameterToString(dr, "RXPlayerType") = "ES" Then
            resultString = New Double() {DBLParameterToDBL(dr, "RXLongitude"), DBLParameterToDBL(dr, "RXLatitude")}
        Else
            ' Nothing assigned to a Double gives 0, so this returns {0, 0}, which is later written
            ' as "0.000" for both references.
            resultString = New Double() {Nothing, Nothing}
        End If

        Return resultString

    End Function

    ''' <summary>
    ''' Returns False when Filepath equals the Filepath of any row already in the victim table
    ''' (isVictim) or the interferer table, and True otherwise. An empty table always returns True.
    ''' </summary>
    Private Function checkduplicates(ByVal Filepath As String, isVictim As Boolean) As Boolean

        'TRUE = FILE WILL BE ADDED
        'FALSE = DUPLICATE FILE WILL NOT BE ADDED

        If isVictim Then

            For i As Integer = 0 To VictimFilesTable.Rows.Count - 1
                If Filepath = STRParameterToString(VictimFilesTable.Rows(i), "Filepath") Then Return False
            Next

        Else

            For i As Integer = 0 To InterfererFilesTable.Rows.Count - 1
                If Filepath = STRParameterToString(InterfererFilesTable.Rows(i), "Filepath") Then Return False
            Next

        End If


        Return True

    End Function

    ''' <summary>
    ''' Toggling multi-interferer mode changes which controls apply, so the form is refreshed.
    ''' </summary>
    Private Sub MultiInterfererButton_CheckedChanged(sender As Object, e As EventArgs) Handles MultiInterfererButton.CheckedChanged
        RefreshGUI()
    End Sub

    ''' <summary>
    ''' Cancels the editor when the focused card field holds the N/A subset placeholder, so that
    ''' field cannot be edited in the interferer card view.
    ''' </summary>
    Private Sub cardview1_showingEditor(ByVal sender As Object,
ByVal e As CancelEventArgs) Handles CardViewINterferer.ShowingEditor
        Dim view As CardView = TryCast(sender, CardView)
        ' Prevent editing of a particular cell if its value is set to "N/A - Internally defined subset ID will be used"
        If view.FocusedValue.ToString = "N/A - Internally defined subset ID will be used" Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Colours interferer card fields by value: the link-name prompt is dark red with white text,
    ''' the N/A subset placeholder is grey, and everything else is dark slate grey on white.
    ''' Exceptions, such as ToString on a Nothing cell value, are swallowed so painting continues.
    ''' </summary>
    Private Sub CardView1_CustomdrawField(ByVal sender As Object, ByVal e As RowCellCustomDrawEventArgs) Handles CardViewINterferer.CustomDrawCardFieldValue
        Try
            'HIGHLIGHT [TYPE INTERFERER(S) LINK NAME] CELL WITH DARK RED BACKCOLOR
            If e.CellValue.ToString = "Type Interferer(s) Link Name" Then
                e.Appearance.BackColor = Color.DarkRed
                e.Appearance.ForeColor = Color.White

            ElseIf e.CellValue.ToString = "N/A - Internally defined subset ID will be used" Then
                e.Appearance.ForeColor = Color.Gray
                e.Appearance.BackColor = Color.White

            Else
                e.Appearance.ForeColor = Color.DarkSlateGray
                e.Appearance.BackColor = Color.White

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' True adds the SFCG file on the victim side; the form is then refreshed to show the change.
    ''' </summary>
    Private Sub AddVictimSFCGButton_Click(sender As Object, e As EventArgs) Handles AddVictimSFCGButton.Click
        AddSFCGFile(True)
        RefreshGUI()
    End Sub


    ''' <summary>
    ''' False adds the SFCG file on the interferer side, followed by the same refresh.
    ''' </summary>
    Private Sub AddInterfererSFCGButton_Click(sender As Object, e As EventArgs) Handles AddInterfererSFCGButton.Click
        AddSFCGFile(False)
        RefreshGUI()

    End Sub

End Class
