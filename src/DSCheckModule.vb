''' <summary>
''' Validates a simulation setup held in a DataSet before a run starts: one GeneralInfo row, one
''' victim link row in VTVRLink and one ITIRLink row per interferer. CheckConsistencySETUP first
''' calls CheckConsistencyExternal to check the external files. It then sends each row, by player
''' type, to checks that add readable lines to ByRef error strings, so one pass reports every
''' problem. The module-level selector lists hold the accepted texts for fields and are filled by
''' InitSelectors, which checkDSSelection calls lazily. Numeric rules go through the two
''' checkDSValue overloads and checkDSvalueRange, which show the offending value in en-US format.
''' </summary>
Module DSCheckModule
    ''' <summary>
    ''' Accepted-value lists shared by the whole module. They start empty and are filled by
    ''' InitSelectors, and checkDSSelection matches against them exactly and case-sensitively.
    ''' </summary>
    Public ModulationTypeList As New List(Of String)
    Public AntennaTypeList As New List(Of String)
    Public PSSensorModeList As New List(Of String)
    Public EESSSensorModeList As New List(Of String)
    Public StandardPlayerTypeList As New List(Of String)
    ''' <summary>
    ''' InitSelectors fills this list through ReferenceBWmodule.initIoRefBW_list rather than with
    ''' literal Add calls; checkGeneralParameters validates IoReferenceBW against it.
    ''' </summary>
    Public IoReferenceBWList As New List(Of String)
    Public PointingList As New List(Of String)
    Public MatchedFilterList As New List(Of String)
    Public DeploymentStrategyList As New List(Of String)
    Public DistributionList As New List(Of String)
    Public IFICCriteriaList As New List(Of String)

    ''' <summary>
    ''' Appends the accepted texts to every selector list. Each call adds a full new copy of each
    ''' list, which does not change the result of a membership test in checkDSSelection. The
    ''' player-type checks loop over StandardPlayerTypeList directly, so this must run before they
    ''' are called.
    ''' </summary>
    Public Sub InitSelectors()
        ModulationTypeList.Add("BPSK")
        ModulationTypeList.Add("8PSK")
        ModulationTypeList.Add("16PSK")
        ModulationTypeList.Add("QPSK")
        ModulationTypeList.Add("Carrier Only")
        ModulationTypeList.Add("Squarewave Subcarrier")
        ModulationTypeList.Add("Sinewave Subcarrier")
        ModulationTypeList.Add("BI-PHASE")
        ModulationTypeList.Add("Ranging Signal")
        ModulationTypeList.Add("Spread Spectrum")
        ModulationTypeList.Add("Interference Power Density")
        ModulationTypeList.Add("Hybrid Ranging Signal")
        ModulationTypeList.Add("Noise-Density")

        ' A row's AntennaPattern passes checkAntennaParameters only if its text is in this list.
        ' The accepted pattern then picks its own parameter checks there.
        AntennaTypeList.Add("Parabolic-APP 8 / Annex 3")
        AntennaTypeList.Add("Parabolic-APP 7 / Annex 6")
        AntennaTypeList.Add("Parabolic-APP 7 / Annex 3")
        AntennaTypeList.Add("Parabolic-F.699")
        AntennaTypeList.Add("Parabolic-F.699-3dB")
        AntennaTypeList.Add("Parabolic-S.465")
        AntennaTypeList.Add("Parabolic-32-25log(phi)")
        AntennaTypeList.Add("Parabolic-A-25log(phi)")
        AntennaTypeList.Add("Parabolic-S.580")
        AntennaTypeList.Add("Parabolic-S.1428")
        AntennaTypeList.Add("Parabolic-F.1245")
        AntennaTypeList.Add("MOD APP 7 / Annex 3")
        AntennaTypeList.Add("Parabolic-SA.1811p")
        AntennaTypeList.Add("Parabolic-SA.1811a")
        AntennaTypeList.Add("Parabolic-S.672")
        AntennaTypeList.Add("Parabolic-S.672 Modified")
        AntennaTypeList.Add("Parabolic-S.672 Annex 1.1")
        AntennaTypeList.Add("Parabolic-S.1528")
        AntennaTypeList.Add("Omnidirectional")
        AntennaTypeList.Add("Parabolic-special")
        AntennaTypeList.Add("User-Design")
        AntennaTypeList.Add("Isoflux")
        AntennaTypeList.Add("Parabolic-RS.1813a")
        AntennaTypeList.Add("Parabolic-RS.1813p")
        AntennaTypeList.Add("Parabolic-Hibleo-2")
        AntennaTypeList.Add("Phased Array HAPS")
        AntennaTypeList.Add("F.1336 low gain directional")
        AntennaTypeList.Add("F.1336 Toroidal")
        AntennaTypeList.Add("Shaped")
        AntennaTypeList.Add("Cardioid")
        AntennaTypeList.Add("Toroid")
        AntennaTypeList.Add("Automotive-Radar")
        AntennaTypeList.Add("Parabolic-EN302217-50dBi")
        AntennaTypeList.Add("Parabolic-EN302217-38dBi")
        AntennaTypeList.Add("Phased-Array-Hibleo-2-TG1-9")

        ' Accepted SensorMode texts for PS receivers. checkAltRXPars then checks the scan angles
        ' that belong to the chosen mode.
        PSSensorModeList.Add("LINEAR")
        PSSensorModeList.Add("CIRCULAR")
        PSSensorModeList.Add("PUSH BROOM")

        ' Accepted SensorMode texts for EESS transmitters. checkAltTXPars checks the angles for
        ' the mode, with OpeningAngle alone for FIXED.
        EESSSensorModeList.Add("FIXED")
        EESSSensorModeList.Add("CIRCULAR")
        EESSSensorModeList.Add("LINEAR")

        ' Both player-type checks accept any pairing of these four texts, and most dispatch in
        ' CheckConsistencySETUP treats them as the standard group.
        StandardPlayerTypeList.Add("SAT")
        StandardPlayerTypeList.Add("ES")
        StandardPlayerTypeList.Add("GSO")
        StandardPlayerTypeList.Add("EXT")

        ReferenceBWmodule.initIoRefBW_list(IoReferenceBWList)

        ' Both spellings and both letter cases are listed because checkDSSelection compares
        ' exactly. A value such as "steerable" in lower case is still rejected.
        PointingList.Add("Earth Center")
        PointingList.Add("Earth Centre")
        PointingList.Add("Steerable")
        PointingList.Add("STEERABLE")
        PointingList.Add("DIRECTIONAL")
        PointingList.Add("Directional")

        MatchedFilterList.Add("sinxoverx")
        MatchedFilterList.Add("sinxoverxsquared")

        ' For HAPS interferers, AREA requires a latitude/longitude box. Any other strategy falls
        ' through to the DistanceStations check.
        DeploymentStrategyList.Add("AREA")
        DeploymentStrategyList.Add("DISTANCE")

        ' FS interferers pick their elevation distribution from this list, and only "Manual" adds
        ' the Kmanual check.
        DistributionList.Add("Gaussian")
        DistributionList.Add("Uniform")
        DistributionList.Add("Linear")
        DistributionList.Add("Squared")
        DistributionList.Add("Manual")

        IFICCriteriaList.Add("Delta T over T = 6%")
        IFICCriteriaList.Add("Io over No")
        IFICCriteriaList.Add("Link degradation")

    End Sub

    ''' <summary>
    ''' Returns True only when every check passes. If the external-file check fails, the call
    ''' returns False at once and this function shows no popup of its own. Otherwise messages are
    ''' gathered into three groups: global ones, victim ones, and one entry per interferer. They are
    ''' shown together in one modal ConsistencyPopUp before False is returned. The parameter checks
    ''' here only read ds, but CheckConsistencyExternal may rewrite SimulationStep and
    ''' SimulationDuration in it.
    ''' </summary>
    Public Function CheckConsistencySETUP(ByRef ds As DataSet, ByVal SetupFilePath As String, ByVal isMultiRun As Boolean) As Boolean

        ' Global group: the output path, the general parameters and duplicate interferer IDs.
        Dim GlobalConsistencyErrorList As String = ""
        ' Victim group, fed by every check on the VTVRLink row.
        Dim ConsistencyErrorList As String = ""
        ' One entry per interferer, at the same index as its ITIRLink row, so each message is
        ' shown with its own interferer.
        Dim ConsistencyErrorListList As New List(Of String)
        ' A False here ends validation before any parameter check runs, so parameter problems show
        ' up only on a later call.
        If Not CheckConsistencyExternal(ds, isMultiRun) Then
            Return False
        End If

        If Not checkFilePathLength(SetupFilePath) Then
            ' No leading line break, unlike the other messages, because this is always the first
            ' text added to the global group.
            GlobalConsistencyErrorList = GlobalConsistencyErrorList & "Output file path too long"
        End If
        ' GeneralInfo and VTVRLink each need at least one row; only the first row of each is used.
        Dim GeneralRow As DataRow = ds.Tables("GeneralInfo").Rows(0)
        ' The Double is narrowed to Integer by VB conversion, which rounds to the nearest whole
        ' number (half to even). ITIRLink must hold at least this many rows, because rows are
        ' fetched by index below and a missing one throws.
        Dim NumberOfInterferers As Integer = DBLParameterToDBL(GeneralRow, "NumberOfInterferers")

        ' The Boolean result is ignored here, as with most calls below; only the appended messages
        ' decide the outcome.
        checkGeneralParameters(GeneralRow, GlobalConsistencyErrorList)

        Dim VictimRow As DataRow = ds.Tables("VTVRLink").Rows(0)
        ' A False result gets one generic message about the RX/TX combination.
        If Not checkVictimPlayerType(VictimRow, ConsistencyErrorList) Then ConsistencyErrorList = ConsistencyErrorList & vbCrLf & "Victim RXPlayerType / TXPlayerType combination not valid"

        ' The four standard types plus AIRPLANE use checkStandardRXPars, while RADAR, FSS, PS and
        ' AIRBORNE use checkAltRXPars. Any other RX text, including an invalid one already
        ' reported above, gets no further RX checks.
        Select Case STRParameterToString(VictimRow, "RXPlayerType")
            Case "SAT", "ES", "EXT", "GSO", "AIRPLANE"
                checkDSPlayerDynamics(VictimRow, STRParameterToString(VictimRow, "RXPlayerType"), "RX", ConsistencyErrorList)
                checkStandardRXPars(VictimRow, ConsistencyErrorList)
                checkAntennaParameters(VictimRow, "RX", ConsistencyErrorList)
            Case "RADAR", "FSS", "PS", "AIRBORNE"
                checkDSPlayerDynamics(VictimRow, STRParameterToString(VictimRow, "RXPlayerType"), "RX", ConsistencyErrorList)
                checkAltRXPars(VictimRow, STRParameterToString(VictimRow, "RXPlayerType"), ConsistencyErrorList)
                checkAntennaParameters(VictimRow, "RX", ConsistencyErrorList)
        End Select

        ' Only the four standard TX types are checked, so TX texts such as "NONE (PS)" skip this
        ' block. With RXIFIC set, the TX antenna and modulation are not checked, and
        ' checkStandardTXPars skips most of its victim checks as well.
        Select Case (STRParameterToString(VictimRow, "TXPlayerType"))
            Case "SAT", "ES", "EXT", "GSO"
                checkDSPlayerDynamics(VictimRow, STRParameterToString(VictimRow, "TXPlayerType"), "TX", ConsistencyErrorList)
                checkStandardTXPars(VictimRow, "VICTIM", ConsistencyErrorList)
                If Not STRParameterToBOOLEAN(VictimRow, "RXIFIC") Then
                    checkAntennaParameters(VictimRow, "TX", ConsistencyErrorList)
                End If
                If Not STRParameterToBOOLEAN(VictimRow, "RXIFIC") Then
                    checkModulationPars(VictimRow, "VICTIM", ConsistencyErrorList)
                End If
        End Select

        If NumberOfInterferers > 0 Then
            ' A repeated TXPlayerID among interferers is reported once in the global group, not
            ' under each interferer.
            checkUniqueInterfererID(ds, GlobalConsistencyErrorList)
            For rowIndex As Integer = 0 To NumberOfInterferers - 1
                ' Placeholder, so that ConsistencyErrorListList(rowIndex) exists before it is
                ' passed ByRef below.
                ConsistencyErrorListList.Add("")
                Dim InterfererRow As DataRow = ds.Tables("ITIRLink").Rows(rowIndex)
                ' Passing a list element ByRef works through VB copy-in/copy-out. The Item value
                ' is read, the callee appends to its copy, and the result is written back into the
                ' list after the call.
                If Not checkInterfererPlayerType(InterfererRow, ConsistencyErrorListList(rowIndex)) Then ConsistencyErrorListList(rowIndex) = ConsistencyErrorListList(rowIndex) & vbCrLf & "Interferer RXPlayerType / TXPlayerType combination not valid"
                ' Six or more characters are rejected, so "ABCDE" passes and "ABCDEF" is reported.
                If STRParameterToString(InterfererRow, "SubsetID").Length >= 6 Then
                    ConsistencyErrorListList(rowIndex) = ConsistencyErrorListList(rowIndex) & vbCrLf & "Subset ID shall be not longer than 5 characters"
                End If
                ' Standard TX types use checkStandardTXPars, while EESS, MOBILE, FS and HAPS use
                ' checkAltTXPars. Both groups then get antenna and modulation checks under the
                ' INTERFERER rules, which check Leakage instead of SquaringLoss. Other TX texts
                ' get none of these checks.
                Select Case (STRParameterToString(InterfererRow, "TXPlayerType"))
                    Case "SAT", "ES", "GSO", "EXT"

                        checkDSPlayerDynamics(InterfererRow, STRParameterToString(InterfererRow, "TXPlayerType"), "TX", ConsistencyErrorListList(rowIndex))
                        checkStandardTXPars(InterfererRow, "INTERFERER", ConsistencyErrorListList(rowIndex))
                        checkAntennaParameters(InterfererRow, "TX", ConsistencyErrorListList(rowIndex))
                        checkModulationPars(InterfererRow, "INTERFERER", ConsistencyErrorListList(rowIndex))

                    Case "EESS", "MOBILE", "FS", "HAPS"
                        checkDSPlayerDynamics(InterfererRow, STRParameterToString(InterfererRow, "TXPlayerType"), "TX", ConsistencyErrorListList(rowIndex))
                        checkAltTXPars(InterfererRow, STRParameterToString(InterfererRow, "TXPlayerType"), ConsistencyErrorListList(rowIndex))
                        checkAntennaParameters(InterfererRow, "TX", ConsistencyErrorListList(rowIndex))
                        checkModulationPars(InterfererRow, "INTERFERER", ConsistencyErrorListList(rowIndex))
                End Select

                ' For an interferer's receiver only position or orbit data is checked. Receiver
                ' texts such as "NONE (EESS)" are skipped.
                Select Case STRParameterToString(InterfererRow, "RXPlayerType")
                    Case "SAT", "ES", "GSO", "EXT", "HAPS AIRSHIP"
                        checkDSPlayerDynamics(InterfererRow, STRParameterToString(InterfererRow, "RXPlayerType"), "RX", ConsistencyErrorListList(rowIndex))
                End Select
            Next
        End If

        ' The popup appears when any group holds text, whatever the Boolean results of the
        ' individual checks.
        Dim OtherErrors As Boolean = False

        If GlobalConsistencyErrorList <> "" Then
            OtherErrors = True
        End If
        If ConsistencyErrorList <> "" Then
            OtherErrors = True
        End If

        For IndexErrors As Integer = 0 To ConsistencyErrorListList.Count - 1
            If ConsistencyErrorListList(IndexErrors) <> "" Then
                OtherErrors = True
            End If
        Next
        If OtherErrors Then

            If isMultiRun Then
                ' ShowDialog blocks, so validation returns only after the user closes the popup.
                ' The popup receives the file name and all three groups.
                Dim popup As New ConsistencyPopUp("WARNING!" & vbCrLf & "One or more unconsistencies found on " & GetFilenameFromFilePath(SetupFilePath) & "  ,  PLEASE CHECK IT!", GlobalConsistencyErrorList, ConsistencyErrorList, ConsistencyErrorListList)
                popup.ShowDialog()
                popup.Dispose()
            Else
                Dim popup As New ConsistencyPopUp("WARNING!" & vbCrLf & "One or more unconsistencies found on " & GetFilenameFromFilePath(SetupFilePath) & "  ,  PLEASE CHECK IT!", GlobalConsistencyErrorList, ConsistencyErrorList, ConsistencyErrorListList)
                popup.ShowDialog()
                popup.Dispose()
            End If
            Return False
        Else
            Return True
        End If


    End Function
    ''' <summary>
    ''' Single-string form of the setup check. It also runs the external-file check first, but then
    ''' tests only that player types are present, antenna parameters, at least one interferer and
    ''' unique interferer TX IDs. Each message ends with a line break. Errors are shown in a
    ''' MsgPopUp whose text names the file only in multi-run mode. Returns True when no text was
    ''' collected.
    ''' </summary>
    Public Function CheckConsistencySETUPold(ByRef ds As DataSet, ByVal SetupFilePath As String, ByVal isMultiRun As Boolean) As Boolean

        Dim ConsistencyErrorList As String = ""
        If Not CheckConsistencyExternal(ds, isMultiRun) Then
            Return False
        End If

        If Not checkFilePathLength(SetupFilePath) Then
            ConsistencyErrorList = ConsistencyErrorList & "Output file path too long" & vbCrLf
        End If

        Dim VictimRow As DataRow = ds.Tables("VTVRLink").Rows(0)
        Dim GeneralRow As DataRow = ds.Tables("GeneralInfo").Rows(0)
        Dim VRPlayerType As String = STRParameterToString(VictimRow, "RXPlayerType")
        Dim VTPlayerType As String = STRParameterToString(VictimRow, "TXPlayerType")

        ' An empty type or the exact text "NONE" counts as missing; texts such as "NONE (PS)" do
        ' not match this test.
        If VRPlayerType = "" Or VRPlayerType = "NONE" Then
            ConsistencyErrorList = ConsistencyErrorList & "Error on Victim RXPlayer type" & vbCrLf
        End If
        If VTPlayerType = "" Or VTPlayerType = "NONE" Then
            ConsistencyErrorList = ConsistencyErrorList & "Error on Victim TXPlayer type" & vbCrLf
        End If


        ' The victim receiver antenna is checked here whatever the player type.
        checkAntennaParameters(VictimRow, "RX", ConsistencyErrorList)
        Select Case STRParameterToString(VictimRow, "TXPlayerType")
            ' AIRPLANE is listed among the TX types here, and RXIFIC suppresses the TX antenna
            ' check.
            Case "SAT", "EXT", "ES", "GSO", "AIRPLANE"
                If Not STRParameterToBOOLEAN(VictimRow, "RXIFIC") Then
                    checkAntennaParameters(VictimRow, "TX", ConsistencyErrorList)
                End If

        End Select

        Dim NumberOfInterferers As Integer = DBLParameterToDBL(GeneralRow, "NumberOfInterferers")
        Dim InterferersTXPlayerIDList As New List(Of String)
        ' Zero interferers is reported as an error and skips the per-row checks.
        If NumberOfInterferers = 0 Then
            ConsistencyErrorList = ConsistencyErrorList & "Please define at least one interferer" & vbCrLf
        Else
            For rowIndex As Integer = 0 To NumberOfInterferers - 1
                Dim InterfererRow As DataRow = ds.Tables("ITIRLink").Rows(rowIndex)
                If STRParameterToString(InterfererRow, "RXPlayerType") = "" Or STRParameterToString(InterfererRow, "RXPlayerType") = "NONE" Then
                    ConsistencyErrorList = ConsistencyErrorList & "Error on Interferer RXPlayer type" & vbCrLf
                End If
                If STRParameterToString(InterfererRow, "TXPlayerType") = "" Or STRParameterToString(InterfererRow, "TXPlayerType") = "NONE" Then
                    ConsistencyErrorList = ConsistencyErrorList & "Error on Interferer TXPlayer type" & vbCrLf
                End If

                checkAntennaParameters(InterfererRow, "TX", ConsistencyErrorList)
                InterferersTXPlayerIDList.Add(STRParameterToString(InterfererRow, "TXPlayerID"))
            Next
            ' Distinct collapses equal IDs, so any repeat makes the counts differ. For example,
            ' IDs A, B, A give 2 distinct entries against 3.
            If InterferersTXPlayerIDList.Distinct.ToList.Count <> InterferersTXPlayerIDList.Count Then
                ConsistencyErrorList = ConsistencyErrorList & "Please set unique IT IDs" & vbCrLf
            End If
        End If

        If ConsistencyErrorList <> "" Then

            If isMultiRun Then
                Dim popup As New MsgPopUp("WARNING" & "  | " & GetFilenameFromFilePath(SetupFilePath) & vbCrLf & vbCrLf & ConsistencyErrorList & vbCrLf & vbCrLf & "PLEASE CHECK IT")
                popup.ShowDialog()
                popup.Dispose()
            Else
                Dim popup As New MsgPopUp("WARNING!" & vbCrLf & vbCrLf & ConsistencyErrorList & vbCrLf & vbCrLf & "PLEASE CHECK IT")
                popup.ShowDialog()
                popup.Dispose()
            End If
            Return False
        Else
            Return True
        End If


    End Function

    ''' <summary>
    ''' Collects the TXPlayerID text of the first NumberOfInterferers ITIRLink rows and compares the
    ''' list's size with its size after Distinct. Distinct uses default string equality, so "IT1"
    ''' and "it1" count as different, and two empty IDs count as a duplicate. On a duplicate it
    ''' appends one message and returns False.
    ''' </summary>
    Private Function checkUniqueInterfererID(ByVal ds As DataSet, ByRef errorMsg As String) As Boolean
        Dim GeneralRow As DataRow = ds.Tables("GeneralInfo").Rows(0)
        Dim NumberOfInterferers As Integer = DBLParameterToDBL(GeneralRow, "NumberOfInterferers")
        Dim InterferersTXPlayerIDList As New List(Of String)

        For rowIndex As Integer = 0 To NumberOfInterferers - 1
            InterferersTXPlayerIDList.Add(STRParameterToString(ds.Tables("ITIRLink").Rows(rowIndex), "TXPlayerID"))
        Next

        If InterferersTXPlayerIDList.Distinct.ToList.Count <> InterferersTXPlayerIDList.Count Then
            errorMsg = errorMsg & vbCrLf & "Please set unique IT IDs"
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Builds folder\name\name from the setup path, removing every ".xml" from the file name, and
    ''' fails when the result is longer than 226 characters. For a file named case.xml, the tested
    ''' length is the folder text from GetFolderFromFilePath plus "\case\case". Replace is
    ''' case-sensitive, so "CASE.XML" keeps its extension in the built path.
    ''' </summary>
    Private Function checkFilePathLength(ByVal SetupFilePath As String) As Boolean
        Dim path As String = GetFolderFromFilePath(SetupFilePath) & "\" & GetFilenameFromFilePath(SetupFilePath).Replace(".xml", "") & "\" & GetFilenameFromFilePath(SetupFilePath).Replace(".xml", "")
        If path.Length > 226 Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Reports an ID longer than MaxIDLength. The "name = value" text is cut to 35 characters when
    ''' longer and padded to 35 otherwise, so messages line up. The limit is shown as MaxIDLength +
    ''' 1, the first length that is not allowed.
    ''' </summary>
    Private Function checkDSidLength(ByVal rowObj As DataRow, ByVal name As String, ByRef errorMsg As String) As Boolean

        If STRParameterToString(rowObj, name).Length > MaxIDLength Then
            If (name & " = " & STRParameterToString(rowObj, name)).Length > 35 Then
                errorMsg = errorMsg & vbCrLf & (name & " = " & STRParameterToString(rowObj, name)).Substring(0, 35) & "  |  ID shall be shorten than " & (MaxIDLength + 1).ToString() & " characters"
            Else
                errorMsg = errorMsg & vbCrLf & (name & " = " & STRParameterToString(rowObj, name)).PadRight(35) & "  |  ID shall be shorten than " & (MaxIDLength + 1).ToString() & " characters"
            End If
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Checks the ID and the position or orbit fields of one player. Column names are built from
    ''' the RX or TX prefix, for example "TXSemiMajorAxis". Every check runs even after one fails,
    ''' so all problems are reported, and any failure makes the result False. An unlisted player
    ''' type returns False without adding a message.
    ''' </summary>
    Private Function checkDSPlayerDynamics(rowObj As DataRow, playerType As String, RXorTX As String, ByRef errorMsg As String) As Boolean
        checkDSPlayerDynamics = True
        Select Case playerType
            Case "SAT", "EESS", "PS"
                If Not checkDSidLength(rowObj, RXorTX & "PlayerID", errorMsg) Then checkDSPlayerDynamics = False
                ' The bounds are not all inclusive. The semi-major axis must strictly exceed its
                ' limit, while the range checks below accept both ends, for example eccentricity 1
                ' or inclination 180.
                If Not checkDSValue(rowObj, RXorTX & "SemiMajorAxis", ">", 6378.1366, "########0.000 km", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, RXorTX & "Eccentricity", "=<>=", 0, 1, "0.00", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, RXorTX & "Inclination", "=<>=", 0, 180, "##0.000 deg", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, RXorTX & "PerigeeArgument", "=<>=", 0, 360, "##0.000 deg", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, RXorTX & "MeanAnomaly", "=<>=", -360, 360, "##0.000 deg", errorMsg) Then checkDSPlayerDynamics = False
                ' Only transmitters have a minimum range. AndAlso skips both the check and its
                ' message for the RX prefix.
                If RXorTX = "TX" AndAlso Not checkDSValue(rowObj, "TXMinimumRange", ">=", 0, "######0.00 km", errorMsg) Then checkDSPlayerDynamics = False

                ' With the SSO flag set, only the MLTAN time is checked. Without it, the epoch
                ' date, epoch time and RightAscension are checked and MLTAN is ignored.
                If Not STRParameterToBOOLEAN(rowObj, RXorTX & "SSO") Then
                    If Not checkDateFormat(rowObj, RXorTX & "EpochDate", errorMsg) Then checkDSPlayerDynamics = False
                    If Not checkTimeFormat(rowObj, RXorTX & "EpochTime", errorMsg) Then checkDSPlayerDynamics = False
                    If Not checkDSValue(rowObj, RXorTX & "RightAscension", "=<>=", 0, 360, "##0.000 deg", errorMsg) Then checkDSPlayerDynamics = False
                Else

                    If Not checkTimeFormat(rowObj, RXorTX & "MLTAN", errorMsg) Then checkDSPlayerDynamics = False
                End If
            ' A GSO player needs only an ID and a longitude; it has no latitude or altitude
            ' checks.
            Case "GSO"
                If Not checkDSidLength(rowObj, RXorTX & "PlayerID", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, RXorTX & "Longitude", "=<>=", -180, 180, "##0.000 deg", errorMsg) Then checkDSPlayerDynamics = False

            Case "ES"
                If Not checkDSidLength(rowObj, RXorTX & "PlayerID", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, RXorTX & "Longitude", "=<>=", -180, 180, "##0.000 deg", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, RXorTX & "Latitude", "=<>=", -90, 90, "#0.00 deg", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, RXorTX & "Altitude", ">=", 0, "########0.000 km", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, RXorTX & "MinElevation", "=<>=", 0, 90, "#0.00 deg", errorMsg) Then checkDSPlayerDynamics = False
            Case "RADAR", "FSS", "HAPS AIRSHIP"
                If Not checkDSidLength(rowObj, RXorTX & "PlayerID", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, RXorTX & "Longitude", "=<>=", -180, 180, "##0.000 deg", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, RXorTX & "Latitude", "=<>=", -90, 90, "#0.00 deg", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, RXorTX & "Altitude", ">=", 0, "########0.000 km", errorMsg) Then checkDSPlayerDynamics = False
            ' AIRPLANE and AIRBORNE use start and end columns without the RX/TX prefix, so both
            ' sides of a row would share the same path fields.
            Case "AIRPLANE", "AIRBORNE"
                If Not checkDSidLength(rowObj, RXorTX & "PlayerID", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, "LongitudeStart", "=<>=", -180, 180, "##0.000 deg", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, "LongitudeEnd", "=<>=", -180, 180, "##0.000 deg", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, "LatitudeStart", "=<>=", -90, 90, "#0.000 deg", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, "LatitudeEnd", "=<>=", -90, 90, "#0.000 deg", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, "AltitudeStart", ">=", 0, "####0.000 km", errorMsg) Then checkDSPlayerDynamics = False
                If Not checkDSValue(rowObj, "AltitudeEnd", ">=", 0, "#####0.000 km", errorMsg) Then checkDSPlayerDynamics = False
            ' No message is added, so callers that ignore the result report nothing for an unknown
            ' type.
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Checks the GeneralInfo row. The combined flag is False if any check fails, but
    ''' CheckConsistencySETUP relies only on the appended text. NumberOfInterferers is shown with
    ''' "####0", so a fractional count is shown rounded in its message.
    ''' </summary>
    Private Function checkGeneralParameters(ByVal rowObj As DataRow, ByRef errorMsg As String) As Boolean
        checkGeneralParameters = True
        If Not checkDateFormat(rowObj, "EpochDate", errorMsg) Then checkGeneralParameters = False
        If Not checkTimeFormat(rowObj, "EpochTime", errorMsg) Then checkGeneralParameters = False
        If Not checkDSValue(rowObj, "SimulationDuration", ">", 0, "####0.0000 days", errorMsg) Then checkGeneralParameters = False
        If Not checkDSValue(rowObj, "SimulationStep", ">", 0, "##0.00 s", errorMsg) Then checkGeneralParameters = False
        If Not checkDSSelection(rowObj, "IoReferenceBW", IoReferenceBWList, errorMsg) Then checkGeneralParameters = False
        If Not checkDSCriterion(rowObj, errorMsg) Then checkGeneralParameters = False
        If Not checkDSValue(rowObj, "NumberOfInterferers", ">", 0, "####0", errorMsg) Then checkGeneralParameters = False
    End Function

    ''' <summary>
    ''' Both Io criteria are optional, and an empty text is skipped. A non-empty one must split on
    ''' ';' into exactly three parts, and the third part is read as a probability strictly between 0
    ''' and 100. For example, "x;y;5" passes, "x;y;100" fails with the probability message, and
    ''' "x;y" fails with the format message. The first two parts are not checked here.
    ''' </summary>
    Private Function checkDSCriterion(ByVal rowObj As DataRow, ByRef errorMsg As String) As Boolean
        Dim criterionText As String

        checkDSCriterion = True
        criterionText = STRParameterToString(rowObj, "IoCriterion1")
        If criterionText <> "" Then
            Dim strlist As List(Of String)
            strlist = getStringList(criterionText, ";"c)
            If strlist.Count = 3 Then
                If getDBLfromTEXT(strlist(2)) <= 0 Or getDBLfromTEXT(strlist(2)) >= 100 Then
                    checkDSCriterion = False
                    errorMsg = errorMsg & vbCrLf & "The probability for the Io criterion #1 shall be between 0 and 100 %"
                End If
            Else
                checkDSCriterion = False
                errorMsg = errorMsg & vbCrLf & "Io criterion #1 format not valid"
            End If
        End If

        ' Same rules as criterion #1, applied to IoCriterion2 with its own messages.
        criterionText = STRParameterToString(rowObj, "IoCriterion2")
        If criterionText <> "" Then
            Dim strlist As List(Of String)
            strlist = getStringList(criterionText, ";"c)
            If strlist.Count = 3 Then
                If getDBLfromTEXT(strlist(2)) <= 0 Or getDBLfromTEXT(strlist(2)) >= 100 Then
                    checkDSCriterion = False
                    errorMsg = errorMsg & vbCrLf & "The probability for the Io criterion #2 shall be between 0 and 100 %"
                End If
            Else
                checkDSCriterion = False
                errorMsg = errorMsg & vbCrLf & "Io criterion #2 format not valid"
            End If
        End If

    End Function
    ''' <summary>
    ''' Receiver checks for standard-type victims. NoiseTemp must be strictly positive and the
    ''' feeder loss may be zero. The remaining rules depend on RXIFIC.
    ''' </summary>
    Private Function checkStandardRXPars(ByVal rowObj As DataRow, ByRef errorMsg As String) As Boolean
        checkStandardRXPars = True
        If Not checkDSValue(rowObj, "NoiseTemp", ">", 0, "####0.00 K", errorMsg) Then checkStandardRXPars = False
        If Not checkDSValue(rowObj, "RXFeederLoss", ">=", 0, "##0.00 dB", errorMsg) Then checkStandardRXPars = False

        ' Without RXIFIC, the carrier loop, squaring loss and data-loop degradation are checked,
        ' and the data-loop bandwidth only for schemes other than "Carrier Only". With RXIFIC,
        ' only the data-loop bandwidth is required.
        If Not STRParameterToBOOLEAN(rowObj, "RXIFIC") Then
            If Not checkDSValue(rowObj, "BWCarrierLoop", ">", 0, "#########0 Hz", errorMsg) Then checkStandardRXPars = False
            If Not checkDSValue(rowObj, "TechDegCarrierLoop", ">=", 0, "##0.00 dB", errorMsg) Then checkStandardRXPars = False
            If Not checkDSValue(rowObj, "SquaringLoss", ">=", 0, "##0.00 dB", errorMsg) Then checkStandardRXPars = False

            If STRParameterToString(rowObj, "ModulationScheme") <> "Carrier Only" Then
                If Not checkDSValue(rowObj, "BWDataLoop", ">", 0, "############0 Hz", errorMsg) Then checkStandardRXPars = False
            End If

            If Not checkDSValue(rowObj, "TechDegDataLoop", ">=", 0, "##0.00 dB", errorMsg) Then checkStandardRXPars = False
        Else
            If Not checkDSValue(rowObj, "BWDataLoop", ">", 0, "############0 Hz", errorMsg) Then checkStandardRXPars = False
        End If

        ' The filter type is tested against MatchedFilterList only while the matched filter flag
        ' is on.
        If STRParameterToBOOLEAN(rowObj, "RXMatchedFilter") Then
            If Not checkDSSelection(rowObj, "MatchedFilterType", MatchedFilterList, errorMsg) Then checkStandardRXPars = False
        End If


    End Function
    ''' <summary>
    ''' Receiver checks for the alternative victim types, chosen by playerType. Every branch checks
    ''' frequency and the data loop. For the feeder loss, FSS accepts zero (&gt;=), while RADAR and
    ''' AIRBORNE require a value above zero. An unlisted type gets only the matched filter check.
    ''' </summary>
    Private Function checkAltRXPars(ByVal rowObj As DataRow, ByVal playerType As String, ByRef errorMsg As String) As Boolean
        checkAltRXPars = True
        Select Case (playerType)
            Case "RADAR"
                If Not checkDSValue(rowObj, "Frequency", ">", 0, "###########0 Hz", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "TechDegDataLoop", ">=", 0, "##0.00 dB", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "BWDataLoop", ">", 0, "############0 Hz", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "NoiseTemp", ">", 0, "########0.00 K", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "RXFeederLoss", ">", 0, "##########0 dB", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "RadarElevation", "=<>=", 0, 90, "#0.000 deg", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "RadarTiltAngle", "=<>=", -90, 90, "##0.00 deg", errorMsg) Then checkAltRXPars = False

            Case "AIRBORNE"
                If Not checkDSValue(rowObj, "Frequency", ">", 0, "###########0 Hz", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "TechDegDataLoop", ">=", 0, "##0.00 dB", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "BWDataLoop", ">", 0, "############0 Hz", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "NoiseTemp", ">", 0, "########0.00 K", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "RXFeederLoss", ">", 0, "##########0 dB", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "RadarTiltAngle", "=<>=", -90, 90, "##0.00 deg", errorMsg) Then checkAltRXPars = False

            Case "FSS"
                If Not checkDSValue(rowObj, "Frequency", ">", 0, "###########0 Hz", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "TechDegDataLoop", ">=", 0, "##0.00 dB", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "BWDataLoop", ">", 0, "############0 Hz", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "NoiseTemp", ">", 0, "########0.00 K", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "RXFeederLoss", ">=", 0, "##########0 dB", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "FSSElevation", "=<>=", 0, 90, "##0.00 deg", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "FSSAzimuth", "=<>=", 0, 360, "###0.00 deg", errorMsg) Then checkAltRXPars = False
                ' FDP mode adds an azimuth sweep with start and end in 0..360, start strictly
                ' below end, and a positive step. A wrapping range such as 350 to 10 is therefore
                ' rejected.
                If STRParameterToBOOLEAN(rowObj, "FDPmode") Then
                    If Not checkDSValue(rowObj, "FDPAzimuthStart", "=<>=", 0, 360, "###0.00 deg", errorMsg) Then checkAltRXPars = False
                    If Not checkDSValue(rowObj, "FDPAzimuthEnd", "=<>=", 0, 360, "###0.00 deg", errorMsg) Then checkAltRXPars = False
                    If Not checkDSvalueRange(rowObj, "FDPAzimuthStart", "FDPAzimuthEnd", errorMsg) Then checkAltRXPars = False
                    If Not checkDSValue(rowObj, "FDPStep", ">", 0, "#######0", errorMsg) Then checkAltRXPars = False
                End If

            Case "PS"
                If Not checkDSValue(rowObj, "Frequency", ">", 0, "###########0 Hz", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "TechDegDataLoop", ">=", 0, "##0.00 dB", errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "BWDataLoop", ">", 0, "############0 Hz", errorMsg) Then checkAltRXPars = False
                If Not checkDSSelection(rowObj, "SensorMode", PSSensorModeList, errorMsg) Then checkAltRXPars = False
                If Not checkDSValue(rowObj, "TiltAngle", "=<>=", 0, 90, "#0.00 deg", errorMsg) Then checkAltRXPars = False

                ' The scan angle limits depend on the mode: 0..360 for CIRCULAR, -90..90 for
                ' LINEAR, and only the opening angle for PUSH BROOM. An invalid mode has already
                ' been reported by checkDSSelection and matches no branch here.
                Select Case STRParameterToString(rowObj, "SensorMode")
                    Case "CIRCULAR"
                        If Not checkDSValue(rowObj, "ScanStartAngle", "=<>=", 0, 360, "#0.00 deg", errorMsg) Then checkAltRXPars = False
                        If Not checkDSValue(rowObj, "ScanStopAngle", "=<>=", 0, 360, "#0.00 deg", errorMsg) Then checkAltRXPars = False
                        If Not checkDSValue(rowObj, "OpeningAngle", "=<>=", 0, 90, "##0.00 deg", errorMsg) Then checkAltRXPars = False
                        If Not checkDSvalueRange(rowObj, "ScanStartAngle", "ScanStopAngle", errorMsg) Then checkAltRXPars = False
                    Case "LINEAR"
                        If Not checkDSValue(rowObj, "ScanStartAngle", "=<>=", -90, 90, "#0.00 deg", errorMsg) Then checkAltRXPars = False
                        If Not checkDSValue(rowObj, "ScanStopAngle", "=<>=", -90, 90, "#0.00 deg", errorMsg) Then checkAltRXPars = False
                        If Not checkDSvalueRange(rowObj, "ScanStartAngle", "ScanStopAngle", errorMsg) Then checkAltRXPars = False
                    Case "PUSH BROOM"
                        If Not checkDSValue(rowObj, "OpeningAngle", "=<>=", -90, 90, "##0.00 deg", errorMsg) Then checkAltRXPars = False
                End Select

                ' With RS2017 set, a latitude/longitude box is required, with lower below upper
                ' and left below right. A box spanning the 180 degree line, such as left 170 and
                ' right -170, is rejected.
                If STRParameterToBOOLEAN(rowObj, "RS2017") Then
                    If Not checkDSValue(rowObj, "LongitudeLeft", "=<>=", -180, 180, "##0.00 deg", errorMsg) Then checkAltRXPars = False
                    If Not checkDSValue(rowObj, "LongitudeRight", "=<>=", -180, 180, "##0.00 deg", errorMsg) Then checkAltRXPars = False
                    If Not checkDSValue(rowObj, "LatitudeUpper", "=<>=", -90, 90, "##0.00 deg", errorMsg) Then checkAltRXPars = False
                    If Not checkDSValue(rowObj, "LatitudeLower", "=<>=", -90, 90, "##0.00 deg", errorMsg) Then checkAltRXPars = False
                    If Not checkDSvalueRange(rowObj, "LatitudeLower", "LatitudeUpper", errorMsg) Then checkAltRXPars = False
                    If Not checkDSvalueRange(rowObj, "LongitudeLeft", "LongitudeRight", errorMsg) Then checkAltRXPars = False
                End If

        End Select

        If STRParameterToBOOLEAN(rowObj, "RXMatchedFilter") Then
            If Not checkDSSelection(rowObj, "MatchedFilterType", MatchedFilterList, errorMsg) Then checkAltRXPars = False
        End If

    End Function
    ''' <summary>
    ''' Transmitter checks for standard-type players. For the victim, only Frequency is always
    ''' checked. The feeder loss, attenuation and symbol rate run only when the RXIFIC text is
    ''' exactly "False", so an empty text skips them. Interferers get the full set below.
    ''' </summary>
    Private Function checkStandardTXPars(ByVal rowObj As DataRow, ByVal VictimOrInterferer As String, ByRef errorMsg As String) As Boolean
        checkStandardTXPars = True
        If VictimOrInterferer = "VICTIM" Then
            If Not checkDSValue(rowObj, "Frequency", ">", 0, "###########0 Hz", errorMsg) Then checkStandardTXPars = False
            If STRParameterToString(rowObj, "RXIFIC") = "False" Then
                If Not checkDSValue(rowObj, "TXFeederLoss", ">=", 0, "##0.00 dB", errorMsg) Then checkStandardTXPars = False
                If Not checkDSValue(rowObj, "TXEnvAttenuation", ">=", 0, "##0.00 dB", errorMsg) Then checkStandardTXPars = False
                If Not checkDSValue(rowObj, "SymbolRate", ">", 0, "###########0 Hz", errorMsg) Then checkStandardTXPars = False
            End If
        Else
            If Not checkDSValue(rowObj, "Frequency", ">", 0, "###########0 Hz", errorMsg) Then checkStandardTXPars = False
            If Not checkDSValue(rowObj, "TXEnvAttenuation", ">=", 0, "##0.00 dB", errorMsg) Then checkStandardTXPars = False
            If Not checkDSValue(rowObj, "TXPolarisationLoss", ">=", 0, "##0.00 dB", errorMsg) Then checkStandardTXPars = False
            ' With TXIFIC, the interferer is described by a bandwidth instead of a symbol rate.
            ' Without it, the symbol rate is required except for "Carrier Only" and "Hybrid
            ' Ranging Signal".
            If STRParameterToBOOLEAN(rowObj, "TXIFIC") Then
                If Not checkDSValue(rowObj, "TXIFICBandwidth", ">", 0, "###########0 Hz", errorMsg) Then checkStandardTXPars = False
            Else
                If STRParameterToString(rowObj, "ModulationScheme") <> "Carrier Only" And STRParameterToString(rowObj, "ModulationScheme") <> "Hybrid Ranging Signal" Then
                    If Not checkDSValue(rowObj, "SymbolRate", ">", 0, "###########0 Hz", errorMsg) Then checkStandardTXPars = False
                End If
            End If
            If STRParameterToBOOLEAN(rowObj, "Butterworth") Then
                If Not checkDSValue(rowObj, "ButterWorthOrder", ">", 0, "##0 ", errorMsg) Then checkStandardTXPars = False
                If Not checkDSValue(rowObj, "ButterWorthFrequency", "=<>=", 0, 1, "#0.00", errorMsg) Then checkStandardTXPars = False
            End If

            ' Has effect only when VcmAcmMode is on; see checkVcmAcm.
            If Not checkVcmAcm(rowObj, errorMsg) Then checkStandardTXPars = False

            If Not checkDSValue(rowObj, "ExclusionAngle", "=<>=", 0, 90, "##0.00 deg", errorMsg) Then checkStandardTXPars = False

            ' A table without the DutyCycle column, or an empty value, skips the check, because
            ' AndAlso stops before the range test and no message is added. Otherwise the value
            ' must be above 0 and at most 100. The "\%" keeps the percent sign literal, since an
            ' unescaped % would multiply the displayed value by 100.
            If (rowObj.Table.Columns.Contains("DutyCycle")) AndAlso ((Not (rowObj.Item("DutyCycle").ToString = "")) AndAlso (Not checkDSValue(rowObj, "DutyCycle", "<>=", 0, 100, "##0.00 \%", errorMsg))) Then checkStandardTXPars = False
        End If
    End Function
    ''' <summary>
    ''' Transmitter checks for the alternative interferer types EESS, MOBILE, FS and HAPS. Any other
    ''' type adds no messages and returns True.
    ''' </summary>
    Private Function checkAltTXPars(ByVal rowObj As DataRow, ByVal playerType As String, ByRef errorMsg As String) As Boolean
        checkAltTXPars = True
        Dim temp32 As String
        Select Case playerType
            Case "EESS"
                If Not checkDSValue(rowObj, "Frequency", ">", 0, "###########0 Hz", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "TXEnvAttenuation", ">=", 0, "##0.00 dB", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "TXPolarisationLoss", ">=", 0, "##0.00 dB", errorMsg) Then checkAltTXPars = False
                ' With TXIFIC, the symbol rate is always required. Without it, "Carrier Only" and
                ' "Hybrid Ranging Signal" are exempt; VB And evaluates both comparisons.
                If STRParameterToBOOLEAN(rowObj, "TXIFIC") Then
                    If Not checkDSValue(rowObj, "SymbolRate", ">", 0, "###########0 Hz", errorMsg) Then checkAltTXPars = False
                Else
                    If STRParameterToString(rowObj, "ModulationScheme") <> "Carrier Only" And STRParameterToString(rowObj, "ModulationScheme") <> "Hybrid Ranging Signal" Then
                        If Not checkDSValue(rowObj, "SymbolRate", ">", 0, "###########0 Hz", errorMsg) Then checkAltTXPars = False
                    End If
                End If
                If STRParameterToBOOLEAN(rowObj, "Butterworth") Then
                    If Not checkDSValue(rowObj, "ButterWorthOrder", ">", 0, "##0 ", errorMsg) Then checkAltTXPars = False
                    If Not checkDSValue(rowObj, "ButterWorthFrequency", "=<>=", 0, 1, "#0.00", errorMsg) Then checkAltTXPars = False
                End If
                If Not checkVcmAcm(rowObj, errorMsg) Then checkAltTXPars = False
                ' The mode must be FIXED, CIRCULAR or LINEAR. The Select below then checks that
                ' mode's angles, and an invalid mode matches no branch.
                If Not checkDSSelection(rowObj, "SensorMode", EESSSensorModeList, errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "TiltAngle", "=<>=", 0, 90, "#0.00 deg", errorMsg) Then checkAltTXPars = False
                temp32 = STRParameterToString(rowObj, "SensorMode")
                Select Case temp32
                    Case "CIRCULAR"
                        If Not checkDSValue(rowObj, "ScanStartAngle", "=<>=", 0, 360, "#0.00 deg", errorMsg) Then checkAltTXPars = False
                        If Not checkDSValue(rowObj, "ScanStopAngle", "=<>=", 0, 360, "#0.00 deg", errorMsg) Then checkAltTXPars = False
                        If Not checkDSValue(rowObj, "OpeningAngle", "=<>=", 0, 90, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                        If Not checkDSvalueRange(rowObj, "ScanStartAngle", "ScanStopAngle", errorMsg) Then checkAltTXPars = False
                    ' Linear scan angles lie in -90..90 with start strictly below stop. For
                    ' example, -20 to 20 passes and 20 to -20 fails.
                    Case "LINEAR"
                        If Not checkDSValue(rowObj, "ScanStartAngle", "=<>=", -90, 90, "#0.00 deg", errorMsg) Then checkAltTXPars = False
                        If Not checkDSValue(rowObj, "ScanStopAngle", "=<>=", -90, 90, "#0.00 deg", errorMsg) Then checkAltTXPars = False
                        If Not checkDSvalueRange(rowObj, "ScanStartAngle", "ScanStopAngle", errorMsg) Then checkAltTXPars = False
                    Case "FIXED"
                        If Not checkDSValue(rowObj, "OpeningAngle", "=<>=", -90, 90, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                End Select
            ' MOBILE and FS stations are given by a count, an altitude and a latitude/longitude
            ' box with left below right and lower below upper. At least one of the terrestrial and
            ' maritime flags must be set.
            Case "MOBILE", "FS"
                If STRParameterToBOOLEAN(rowObj, "Butterworth") Then
                    If Not checkDSValue(rowObj, "ButterWorthOrder", ">", 0, "##0 ", errorMsg) Then checkAltTXPars = False
                    If Not checkDSValue(rowObj, "ButterWorthFrequency", "=<>=", 0, 1, "#0.00", errorMsg) Then checkAltTXPars = False
                End If
                If Not checkDSValue(rowObj, "Frequency", ">", 0, "###########0 Hz", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "TXEnvAttenuation", ">=", 0, "##0.00 dB", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "TXPolarisationLoss", ">=", 0, "##0.00 dB", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "SymbolRate", ">", 0, "###########0 Hz", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "NumberOfStations", ">", 0, "#####0", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "AltitudeStations", ">=", 0, "###0.00 km", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "LongitudeLeft", "=<>=", -180, 180, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "LongitudeRight", "=<>=", -180, 180, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "LatitudeLower", "=<>=", -90, 90, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "LatitudeUpper", "=<>=", -90, 90, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                If Not checkDSvalueRange(rowObj, "LongitudeLeft", "LongitudeRight", errorMsg) Then checkAltTXPars = False
                If Not checkDSvalueRange(rowObj, "LatitudeLower", "LatitudeUpper", errorMsg) Then checkAltTXPars = False
                ' Not binds tighter than And, so this condition means that neither flag is set.
                If Not STRParameterToBOOLEAN(rowObj, "TerrestrialStations") And Not STRParameterToBOOLEAN(rowObj, "MaritimeStations") Then
                    errorMsg = errorMsg & vbCrLf & "At least one among TerrestrialStations and MaritimeStations shall be flagged as true"
                    checkAltTXPars = False
                End If
                ' FS also needs an elevation distribution from DistributionList, plus azimuth and
                ' elevation ranges with start below end. Kmanual, which must be above 0 and at
                ' most 1, is checked only for the "Manual" distribution.
                If playerType = "FS" Then
                    If Not checkDSSelection(rowObj, "ElevationDistribution", DistributionList, errorMsg) Then checkAltTXPars = False
                    If STRParameterToString(rowObj, "ElevationDistribution") = "Manual" Then
                        If Not checkDSValue(rowObj, "Kmanual", "<>=", 0, 1, "##0.00", errorMsg) Then checkAltTXPars = False
                    End If
                    If Not checkDSValue(rowObj, "ElevationLower", "=<>=", -90, 90, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                    If Not checkDSValue(rowObj, "ElevationUpper", "=<>=", -90, 90, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                    If Not checkDSValue(rowObj, "AzimuthStart", "=<>=", 0, 360, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                    If Not checkDSValue(rowObj, "AzimuthEnd", "=<>=", 0, 360, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                    If Not checkDSvalueRange(rowObj, "AzimuthStart", "AzimuthEnd", errorMsg) Then checkAltTXPars = False
                    If Not checkDSvalueRange(rowObj, "ElevationLower", "ElevationUpper", errorMsg) Then checkAltTXPars = False
                End If
            Case "HAPS"
                If STRParameterToBOOLEAN(rowObj, "Butterworth") Then
                    If Not checkDSValue(rowObj, "ButterWorthOrder", ">", 0, "##0 ", errorMsg) Then checkAltTXPars = False
                    If Not checkDSValue(rowObj, "ButterWorthFrequency", "=<>=", 0, 1, "#0.00", errorMsg) Then checkAltTXPars = False
                End If
                If Not checkDSValue(rowObj, "Frequency", ">", 0, "###########0 Hz", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "TXEnvAttenuation", ">=", 0, "##0.00 dB", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "TXPolarisationLoss", ">=", 0, "##0.00 dB", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "SymbolRate", ">", 0, "###########0 Hz", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "NumberOfStations", ">", 0, "#####0", errorMsg) Then checkAltTXPars = False
                If Not checkDSValue(rowObj, "AltitudeStations", ">=", 0, "###0.00 km", errorMsg) Then checkAltTXPars = False
                If Not checkDSSelection(rowObj, "DeploymentStrategy", DeploymentStrategyList, errorMsg) Then checkAltTXPars = False
                ' AREA needs the same box rules as MOBILE and FS. Any other strategy text,
                ' including an invalid one already reported above, requires a positive
                ' DistanceStations instead.
                If STRParameterToString(rowObj, "DeploymentStrategy") = "AREA" Then
                    If Not checkDSValue(rowObj, "LongitudeLeft", "=<>=", -180, 180, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                    If Not checkDSValue(rowObj, "LongitudeRight", "=<>=", -180, 180, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                    If Not checkDSValue(rowObj, "LatitudeLower", "=<>=", -90, 90, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                    If Not checkDSValue(rowObj, "LatitudeUpper", "=<>=", -90, 90, "##0.00 deg", errorMsg) Then checkAltTXPars = False
                    If Not checkDSvalueRange(rowObj, "LongitudeLeft", "LongitudeRight", errorMsg) Then checkAltTXPars = False
                    If Not checkDSvalueRange(rowObj, "LatitudeLower", "LatitudeUpper", errorMsg) Then checkAltTXPars = False
                Else
                    If Not checkDSValue(rowObj, "DistanceStations", ">", 0, "####0.00 km", errorMsg) Then checkAltTXPars = False
                End If
        End Select
    End Function
    ''' <summary>
    ''' Checks the fields that belong to the row's ModulationScheme. Most schemes need a modulation
    ''' index between 0 and pi radians inclusive. "Carrier Only", "Noise-Density" and any unlisted
    ''' text add nothing, so an unknown scheme is not rejected here.
    ''' </summary>
    Private Function checkModulationPars(ByVal rowObj As DataRow, ByVal VictimOrInterferer As String, ByRef errorMsg As String) As Boolean
        checkModulationPars = True
        Dim temp32 As String

        temp32 = STRParameterToString(rowObj, "ModulationScheme")
        Select Case (temp32)
            Case "BPSK", "8PSK", "16PSK", "QPSK"
                If Not checkDSValue(rowObj, "ModulationIndex", "=<>=", 0, Math.PI, "###0.000 rad/pk", errorMsg) Then checkModulationPars = False
                ' The victim side checks SquaringLoss, and the interferer side requires Leakage at
                ' 0 dB or below. AndAlso skips the check that belongs to the other side.
                If VictimOrInterferer = "VICTIM" AndAlso Not checkDSValue(rowObj, "SquaringLoss", ">=", 0, "####0.00 dB", errorMsg) Then checkModulationPars = False
                If VictimOrInterferer = "INTERFERER" AndAlso Not checkDSValue(rowObj, "Leakage", "<=", 0, "####0.00 dB", errorMsg) Then checkModulationPars = False
            Case "Carrier Only"
                'nothing to do
            Case "Sinewave Subcarrier"
                If Not checkDSValue(rowObj, "ModulationIndex", "=<>=", 0, Math.PI, "###0.000 rad/pk", errorMsg) Then checkModulationPars = False
                If Not checkDSValue(rowObj, "SubcarrierFrequency", ">=", 0, "###########0 Hz", errorMsg) Then checkModulationPars = False
            Case "Squarewave Subcarrier"
                If Not checkDSValue(rowObj, "ModulationIndex", "=<>=", 0, Math.PI, "###0.000 rad/pk", errorMsg) Then checkModulationPars = False
                If Not checkDSValue(rowObj, "SubcarrierFrequency", ">=", 0, "###########0 Hz", errorMsg) Then checkModulationPars = False
            Case "BI-PHASE"
                If Not checkDSValue(rowObj, "ModulationIndex", "=<>=", 0, Math.PI, "###0.000 rad/pk", errorMsg) Then checkModulationPars = False
            Case "Ranging Signal"
                If Not checkDSValue(rowObj, "ModulationIndex", "=<>=", 0, Math.PI, "###0.000 rad/pk", errorMsg) Then checkModulationPars = False
            ' Zero passes here for the chip rate, the despreading loss and the symbol rate.
            Case "Spread Spectrum"
                If Not checkDSValue(rowObj, "SpreadSpectrumChipRate", ">=", 0, "###########0 ch/s", errorMsg) Then checkModulationPars = False
                If Not checkDSValue(rowObj, "DespreadingLoss", ">=", 0, "###0.00 dB", errorMsg) Then checkModulationPars = False
                If Not checkDSValue(rowObj, "SymbolRate", ">=", 0, "###########0 sym/s", errorMsg) Then checkModulationPars = False
            ' Hybrid ranging adds a tone whose frequency and modulation index are checked
            ' separately from the main index.
            Case "Hybrid Ranging Signal"
                If Not checkDSValue(rowObj, "ModulationIndex", "=<>=", 0, Math.PI, "###0.000 rad/pk", errorMsg) Then checkModulationPars = False
                If Not checkDSValue(rowObj, "ToneFrequency", ">=", 0, "###########0 Hz", errorMsg) Then checkModulationPars = False
                If Not checkDSValue(rowObj, "ToneModulationIndex", "=<>=", 0, Math.PI, "###0.000 rad/pk", errorMsg) Then checkModulationPars = False
            Case "Noise-Density"

        End Select

    End Function
    ''' <summary>
    ''' True when the victim's RX/TX pair is allowed. Accepted pairs are any two standard types,
    ''' AIRPLANE receiving from a standard type, or one of four receive-only types paired with its
    ''' exact "NONE (...)" text. The result starts False and any match sets it True, so the order of
    ''' the tests does not matter. If StandardPlayerTypeList is empty, only the receive-only pairs
    ''' pass.
    ''' </summary>
    Private Function checkVictimPlayerType(ByVal rowObj As DataRow, ByRef errormsg As String) As Boolean
        checkVictimPlayerType = False
        ' The nested loops test that both texts are in StandardPlayerTypeList. With four entries
        ' that allows 16 pairs, for example ES receiving from GSO or SAT with SAT.
        For RXorTXplayerIndex As Integer = 0 To StandardPlayerTypeList.Count - 1
            For TXorRXplayerIndex As Integer = 0 To StandardPlayerTypeList.Count - 1
                If STRParameterToString(rowObj, "RXPlayerType") = StandardPlayerTypeList.Item(RXorTXplayerIndex) And STRParameterToString(rowObj, "TXPlayerType") = StandardPlayerTypeList.Item(TXorRXplayerIndex) Then
                    checkVictimPlayerType = True
                End If
            Next
        Next
        For TXorRXplayerIndex As Integer = 0 To StandardPlayerTypeList.Count - 1
            If STRParameterToString(rowObj, "RXPlayerType") = "AIRPLANE" And STRParameterToString(rowObj, "TXPlayerType") = StandardPlayerTypeList.Item(TXorRXplayerIndex) Then
                checkVictimPlayerType = True
            End If
        Next
        ' The "NONE (...)" texts must match exactly, including case and spacing: "NONE (Radar)"
        ' passes but "NONE (RADAR)" does not.
        If STRParameterToString(rowObj, "RXPlayerType") = "PS" And STRParameterToString(rowObj, "TXPlayerType") = "NONE (PS)" Then
            checkVictimPlayerType = True
        End If
        If STRParameterToString(rowObj, "RXPlayerType") = "RADAR" And STRParameterToString(rowObj, "TXPlayerType") = "NONE (Radar)" Then
            checkVictimPlayerType = True
        End If
        If STRParameterToString(rowObj, "RXPlayerType") = "FSS" And STRParameterToString(rowObj, "TXPlayerType") = "NONE (FSS)" Then
            checkVictimPlayerType = True
        End If
        If STRParameterToString(rowObj, "RXPlayerType") = "AIRBORNE" And STRParameterToString(rowObj, "TXPlayerType") = "NONE (Airborne)" Then
            checkVictimPlayerType = True
        End If

    End Function

    ''' <summary>
    ''' Same approach for interferers. It accepts any two standard types, EESS, FS or MOBILE
    ''' transmitters with the matching "NONE (...)" receiver, and a HAPS transmitter with a "HAPS
    ''' AIRSHIP" receiver. It also relies on StandardPlayerTypeList being filled.
    ''' </summary>
    Private Function checkInterfererPlayerType(ByVal rowObj As DataRow, ByRef errormsg As String) As Boolean

        checkInterfererPlayerType = False
        For RXorTXplayerIndex As Integer = 0 To StandardPlayerTypeList.Count - 1
            For TXorRXplayerIndex As Integer = 0 To StandardPlayerTypeList.Count - 1
                If STRParameterToString(rowObj, "RXPlayerType") = StandardPlayerTypeList.Item(RXorTXplayerIndex) And STRParameterToString(rowObj, "TXPlayerType") = StandardPlayerTypeList.Item(TXorRXplayerIndex) Then

                    checkInterfererPlayerType = True
                End If
            Next
        Next

        If STRParameterToString(rowObj, "TXPlayerType") = "EESS" And STRParameterToString(rowObj, "RXPlayerType") = "NONE (EESS)" Then
            checkInterfererPlayerType = True
        End If
        If STRParameterToString(rowObj, "TXPlayerType") = "FS" And STRParameterToString(rowObj, "RXPlayerType") = "NONE (FS)" Then
            checkInterfererPlayerType = True
        End If
        If STRParameterToString(rowObj, "TXPlayerType") = "MOBILE" And STRParameterToString(rowObj, "RXPlayerType") = "NONE (Mobile)" Then
            checkInterfererPlayerType = True
        End If
        If STRParameterToString(rowObj, "TXPlayerType") = "HAPS" And STRParameterToString(rowObj, "RXPlayerType") = "HAPS AIRSHIP" Then
            checkInterfererPlayerType = True
        End If
    End Function
    ''' <summary>
    ''' Passes when the field's text equals one entry of selectorList exactly. An empty list makes
    ''' it call InitSelectors first. Because lists are reference types, a module list passed in sees
    ''' the new entries. On a mismatch it appends "name = value is not applicable" and returns
    ''' False.
    ''' </summary>
    Public Function checkDSSelection(ByVal rowObj As DataRow, ByVal nameField As String, ByVal selectorList As List(Of String), ByRef errorMsg As String) As Boolean
        If selectorList.Count = 0 Then
            InitSelectors()
        End If
        For index As Integer = 0 To selectorList.Count - 1
            If STRParameterToString(rowObj, nameField) = selectorList(index) Then
                Return True
            End If
        Next
        errorMsg = errorMsg & vbCrLf & nameField & " = " & STRParameterToString(rowObj, nameField) & " is not applicable"
        Return False
    End Function
    ''' <summary>
    ''' Checks every EXT player against its external file: the victim's RX and TX and each
    ''' interferer's RX and TX. A fatal file problem, or an OEM file with a simulation step under 1
    ''' s, makes the result False. If only step or duration disagree, the user is offered smaller
    ''' simulation values, which are written into GeneralInfo when accepted. In single-run mode it
    ''' also warns when interpolation will be used.
    ''' </summary>
    Private Function CheckConsistencyExternal(ByRef ds As DataSet, ByVal isMultirun As Boolean) As Boolean
        ' RES is the returned result. flag turns False when CheckExternalFile_TimeStepDuration
        ' rejects any file's step or duration.
        Dim RES As Boolean = True
        Dim flag As Boolean = True

        Dim VictimRow As DataRow = ds.Tables("VTVRLink").Rows(0)
        Dim GeneralRow As DataRow = ds.Tables("GeneralInfo").Rows(0)

        Dim SimTimeStep As Double = DBLParameterToDBL(GeneralRow, "SimulationStep")
        Dim SimDuration As Double = DBLParameterToDBL(GeneralRow, "SimulationDuration")
        Dim SimEpochDate As Date
        ' The GeneralInfo epoch is combined into one Date so it can be compared with each file's
        ' own epoch.
        SimEpochDate = getDateTime(STRParameterToEpochDate(ds.Tables("GeneralInfo").Rows(0), "EpochDate"), STRParameterToEpochTime(ds.Tables("GeneralInfo").Rows(0), "EpochTime"))
        Dim FileName As String = ""
        Dim FileEpochDate As Date
        Dim ExtTimeStep As Double
        Dim ExtDuration As Double
        ' Both lists are filled in pairs, one entry per file that passed the fatal check, so index
        ' i of each list refers to the same file.
        Dim ExtTimeStepList As New List(Of Double)
        Dim ExtDurationList As New List(Of Double)
        Dim ExtRXOEMon60sec As Boolean = True
        If STRParameterToString(VictimRow, "RXPlayerType") = "EXT" Then
            FileName = STRParameterToString(VictimRow, "RXExternalFileName")
            FileEpochDate = getDateTime(STRParameterToEpochDate(VictimRow, "RXEpochDate"), STRParameterToEpochTime(VictimRow, "RXEpochTime"))
            ' Any EXT player's OEM file sets this flag, whatever the RX in its name suggests. And
            ' evaluates isOEMfile even when the step is 1 s or more.
            If isOEMfile(FileName) And SimTimeStep < 1 Then
                ExtRXOEMon60sec = False
            End If
            ' A fatal failure skips the step and duration check, so that file adds nothing to the
            ' lists.
            If Not CheckExternalFile_FATAL(FileName, SimEpochDate, FileEpochDate) Then
                RES = False
            Else
                If Not CheckExternalFile_TimeStepDuration(FileName, SimTimeStep, SimDuration, ExtTimeStep, ExtDuration) Then
                    flag = False
                End If
                ExtDurationList.Add(ExtDuration)
                ExtTimeStepList.Add(ExtTimeStep)
            End If
        End If
        If STRParameterToString(VictimRow, "TXPlayerType") = "EXT" Then
            FileName = STRParameterToString(VictimRow, "TXExternalFileName")
            FileEpochDate = getDateTime(STRParameterToEpochDate(VictimRow, "TXEpochDate"), STRParameterToEpochTime(VictimRow, "TXEpochTime"))
            If isOEMfile(FileName) And SimTimeStep < 1 Then
                ExtRXOEMon60sec = False
            End If
            If Not CheckExternalFile_FATAL(FileName, SimEpochDate, FileEpochDate) Then
                RES = False
            Else
                If Not CheckExternalFile_TimeStepDuration(FileName, SimTimeStep, SimDuration, ExtTimeStep, ExtDuration) Then
                    flag = False
                End If
                ExtDurationList.Add(ExtDuration)
                ExtTimeStepList.Add(ExtTimeStep)
            End If
        End If

        Dim NumberOfInterferers As Integer = DBLParameterToDBL(GeneralRow, "NumberOfInterferers")
        If NumberOfInterferers > 0 Then

            For rowIndex = 0 To NumberOfInterferers - 1
                Dim InterfererRow As DataRow = ds.Tables("ITIRLink").Rows(rowIndex)
                ' Interferer rows use the same steps as the victim, so the lists gather files from
                ' all rows together.
                If STRParameterToString(InterfererRow, "RXPlayerType") = "EXT" Then
                    FileName = STRParameterToString(InterfererRow, "RXExternalFileName")
                    FileEpochDate = getDateTime(STRParameterToEpochDate(InterfererRow, "RXEpochDate"), STRParameterToEpochTime(InterfererRow, "RXEpochTime"))
                    If isOEMfile(FileName) And SimTimeStep < 1 Then
                        ExtRXOEMon60sec = False
                    End If
                    If Not CheckExternalFile_FATAL(FileName, SimEpochDate, FileEpochDate) Then
                        RES = False
                    Else
                        If Not CheckExternalFile_TimeStepDuration(FileName, SimTimeStep, SimDuration, ExtTimeStep, ExtDuration) Then
                            flag = False
                        End If
                        ExtDurationList.Add(ExtDuration)
                        ExtTimeStepList.Add(ExtTimeStep)
                    End If
                End If
                If STRParameterToString(InterfererRow, "TXPlayerType") = "EXT" Then
                    FileName = STRParameterToString(InterfererRow, "TXExternalFileName")
                    FileEpochDate = getDateTime(STRParameterToEpochDate(InterfererRow, "TXEpochDate"), STRParameterToEpochTime(InterfererRow, "TXEpochTime"))
                    If isOEMfile(FileName) And SimTimeStep < 1 Then
                        ExtRXOEMon60sec = False
                    End If
                    If Not CheckExternalFile_FATAL(FileName, SimEpochDate, FileEpochDate) Then
                        RES = False
                    Else
                        If Not CheckExternalFile_TimeStepDuration(FileName, SimTimeStep, SimDuration, ExtTimeStep, ExtDuration) Then
                            flag = False
                        End If
                        ExtDurationList.Add(ExtDuration)
                        ExtTimeStepList.Add(ExtTimeStep)
                    End If
                End If
            Next
        End If

        ' The OEM step warning alone makes the result False, even when every file passed its
        ' checks.
        If Not ExtRXOEMon60sec Then
            RES = False
            Dim popup As New MsgPopUp("WARNING! With OEM file time step >= 1s")
            popup.ShowDialog()
            popup.Dispose()
        End If

        ' The step/duration offer is made only when nothing fatal was found.
        If RES Then
            If flag = False Then
                ' Proposes the smallest step and the smallest duration among the simulation and
                ' all files. For example, a 60 s step over 10 days, with files of 30 s / 8 days
                ' and 45 s / 5 days, proposes 30 s and 5 days.
                Dim TimeStepTmp As Double = SimTimeStep
                Dim DurationTmp As Double = SimDuration
                If ExtDurationList.Count > 0 Then
                    For index As Integer = 0 To ExtDurationList.Count - 1
                        If ExtTimeStepList.Item(index) < TimeStepTmp Then
                            TimeStepTmp = ExtTimeStepList.Item(index)
                        End If
                        If ExtDurationList.Item(index) < DurationTmp Then
                            DurationTmp = ExtDurationList.Item(index)
                        End If
                    Next
                End If
                Dim messagebox1 As String = " Do you want to set the following simulation parameters?"
                ' The display rounds to whole units, so a proposed 12.34 s appears as "12 s",
                ' while an accepted value keeps two decimals.
                messagebox1 = messagebox1 & vbCrLf & " Simulation time step: " & TimeStepTmp.ToString("####0 s")
                messagebox1 = messagebox1 & vbCrLf & " Simulation Duration: " & DurationTmp.ToString("#####0 days")

                Dim popup As New MsgPopUp2btn(messagebox1)
                ' Modal; the DialogResult it leaves decides the branches below.
                popup.ShowDialog()

                If popup.DialogResult = DialogResult.Yes Then
                    ' Both values are written back into GeneralInfo as en-US text with two
                    ' decimals, rounded down, and then read back. The re-check below therefore
                    ' compares the truncated figures: a file step of 12.345 s is stored as 12.34,
                    ' which does not exceed it.
                    ds.Tables("GeneralInfo").Rows(0).Item("SimulationStep") = ((Math.Floor(TimeStepTmp * 100) / 100).ToString("####0.00", culture_enUS))
                    ds.Tables("GeneralInfo").Rows(0).Item("SimulationDuration") = ((Math.Floor(DurationTmp * 100) / 100).ToString("#####0.00", culture_enUS))
                    popup.Dispose()
                    SimTimeStep = DBLParameterToDBL(ds.Tables("GeneralInfo").Rows(0), "SimulationStep")
                    SimDuration = DBLParameterToDBL(ds.Tables("GeneralInfo").Rows(0), "SimulationDuration")
                    ' The result is recomputed: every file must now have a step and a duration no
                    ' smaller than the stored simulation values.
                    RES = True
                    For IndexList As Integer = 0 To ExtDurationList.Count - 1
                        If SimTimeStep > ExtTimeStepList(IndexList) Then
                            RES = False
                        End If
                        If SimDuration > ExtDurationList(IndexList) Then
                            RES = False
                        End If
                    Next
                    Dim popup1 As New MsgPopUp("Duration and Timestep modified")
                    popup1.ShowDialog()
                    popup1.Dispose()
                End If
                ' Cancel makes the result False. An answer other than Yes or Cancel leaves RES
                ' True with the original simulation values in place.
                If popup.DialogResult = DialogResult.Cancel Then
                    RES = False
                End If
                popup.Dispose()
            End If
            If RES Then
                ' In single-run mode, a simulation step below any file's step brings up an
                ' information popup. This does not change the result.
                If Not isMultirun Then
                    Dim flag1 = False
                    For ExtTimeSirIndex As Integer = 0 To ExtTimeStepList.Count - 1
                        If SimTimeStep < ExtTimeStepList(ExtTimeSirIndex) Then
                            flag1 = True
                        End If
                    Next
                    If flag1 Then
                        Dim popup As New MsgPopUp("One or more external files have a time step larger than the simulation one." & vbCrLf &
                                                  "Linear interpolation will be used at runtime.")
                        popup.ShowDialog()
                        popup.Dispose()
                    End If
                End If

            End If
        End If


        Return RES
    End Function

    ''' <summary>
    ''' Checks the antenna fields for one side of a row. The pattern must be in AntennaTypeList, and
    ''' only then are its own parameters and any minimum D over Lambda checked. As a Sub it returns
    ''' nothing, so problems show only as text appended to errorMsg.
    ''' </summary>
    Private Sub checkAntennaParameters(ByVal row As DataRow, ByVal RXorTX As String, ByRef errorMsg As String)
        Dim AntennaType As String
        AntennaType = STRParameterToString(row, RXorTX & "AntennaPattern")
        Dim DoverLAMBDA As Double
        Dim Diameter As Double
        Dim Lambda As Double
        Dim Freq As Double
        Diameter = DBLParameterToDBL(row, RXorTX & "Diameter")
        Freq = DBLParameterToDBL(row, "Frequency")
        ' Frequency is multiplied by 1e9 before dividing 299792458 by it. Frequency 10 gives
        ' Lambda of about 0.02998, and a 1 m Diameter then gives D over Lambda of about 33.4,
        ' below the 35 that "Parabolic-APP 7 / Annex 3" needs. Frequency 0 makes Lambda infinite
        ' in Double arithmetic and the ratio 0, so every minimum below fails.
        Lambda = 299792458.0 / (Freq * 1000000000.0)

        DoverLAMBDA = Diameter / Lambda
        If checkDSSelection(row, RXorTX & "AntennaPattern", AntennaTypeList, errorMsg) Then

            Select Case AntennaType
                ' These patterns, and the three cases that follow, need only a positive diameter
                ' and an efficiency from 0 to 100.
                Case "Parabolic-APP 8 / Annex 3", "Parabolic-APP 7 / Annex 6", "Parabolic-APP 7 / Annex 3", "Parabolic-F.699", "Parabolic-F.699-3dB", "MOD APP 7 / Annex 3", "Parabolic-S.465", "Parabolic-32-25log(phi)", "Parabolic-S.580", "Parabolic-S.1428", "Parabolic-F.1245", "Parabolic-EN302217-38dBi", "Parabolic-EN302217-50dBi", "Parabolic-RS.1813p", "Parabolic-RS.1813a", "Parabolic-Hibleo-2", "Phased Array HAPS", "Phased-Array-Hibleo-2-TG1-9"
                    checkDSValue(row, RXorTX & "Diameter", ">", 0, "###0.00 m", errorMsg)
                    checkDSValue(row, RXorTX & "Efficiency", "=<>=", 0, 100, "0.00 \%", errorMsg)
                Case "Parabolic-A-25log(phi)"
                    checkDSValue(row, RXorTX & "Diameter", ">", 0, "###0.00 m", errorMsg)
                    checkDSValue(row, RXorTX & "Efficiency", "=<>=", 0, 100, "0.00 \%", errorMsg)
                Case "Parabolic-SA.1811p", "Parabolic-SA.1811a"
                    checkDSValue(row, RXorTX & "Diameter", ">", 0, "###0.00 m", errorMsg)
                    checkDSValue(row, RXorTX & "Efficiency", "=<>=", 0, 100, "0.00 \%", errorMsg)
                Case "Parabolic-S.672"
                    checkDSValue(row, RXorTX & "Diameter", ">", 0, "###0.00 m", errorMsg)
                    checkDSValue(row, RXorTX & "Efficiency", "=<>=", 0, 100, "0.00 \%", errorMsg)
                    ' A row that still has the LN672 column gets a message asking for updated
                    ' parameters, and the LN, Z and pointing checks are skipped.
                    If (row.Table.Columns.Contains(RXorTX & "LN672")) Then
                        errorMsg = errorMsg & vbCrLf & "Parabolic-S.672 parameters must be updated."
                    Else
                        Dim LN As Double
                        Dim Z As Double

                        LN = DBLParameterToDBL(row, RXorTX & "LN")
                        Z = DBLParameterToDBL(row, RXorTX & "Z")
                        ' Z must be above 0 and at most 1.
                        checkDSValue(row, RXorTX & "Z", "<>=", 0, 1, "0.00", errorMsg)
                        ' The nested Ifs mean neither value matches, and the comparison is exact:
                        ' -20 and -25 pass, while -20.5 fails.
                        If Not LN = -20 Then
                            If Not LN = -25 Then
                                errorMsg = errorMsg & vbCrLf & "Parabolic-S.672 admits LN values of -20 dB and -25 dB"
                            End If
                        End If
                        checkDSSelection(row, RXorTX & "Pointing", PointingList, errorMsg)
                    End If
                Case "Parabolic-S.672 Annex 1.1"
                    checkDSValue(row, RXorTX & "Diameter", ">", 0, "###0.00 m", errorMsg)
                    checkDSValue(row, RXorTX & "Efficiency", "=<>=", 0, 100, "0.00 \%", errorMsg)

                    If (row.Table.Columns.Contains(RXorTX & "LN672")) Then
                        errorMsg = errorMsg & vbCrLf & "Parabolic-S.672 Annex 1.1 parameters must be updated."
                    Else
                        Dim LN As Double
                        LN = DBLParameterToDBL(row, RXorTX & "LN")
                        ' Same exact-match test as the S.672 case, with -30 also allowed.
                        If Not LN = -20 Then
                            If Not LN = -25 Then
                                If Not LN = -30 Then
                                    errorMsg = errorMsg & vbCrLf & "Parabolic-S.672 Annex 1.1 admits LN values of -20 dB, -25 dB and -30 dB"
                                End If
                            End If
                        End If
                        checkDSSelection(row, RXorTX & "Pointing", PointingList, errorMsg)
                    End If
                Case "Parabolic-S.672 Modified"
                    checkDSValue(row, RXorTX & "Diameter", ">", 0, "###0.00 m", errorMsg)
                    checkDSValue(row, RXorTX & "Efficiency", "=<>=", 0, 100, "0.00 \%", errorMsg)
                    If (row.Table.Columns.Contains(RXorTX & "LN672")) Then
                        errorMsg = errorMsg & vbCrLf & "Parabolic-S.672 Modified parameters must be updated."
                    Else
                        checkDSSelection(row, RXorTX & "Pointing", PointingList, errorMsg)
                    End If
                Case "Parabolic-S.1528"
                    checkDSValue(row, RXorTX & "Diameter", ">", 0, "###0.00 m", errorMsg)
                    checkDSValue(row, RXorTX & "Efficiency", "=<>=", 0, 100, "0.00 \%", errorMsg)
                    Dim LN As Double
                    LN = DBLParameterToDBL(row, RXorTX & "LN")
                    ' Four exact LN values pass. This case does not test for an LN672 column.
                    If Not LN = -15 Then
                        If Not LN = -20 Then
                            If Not LN = -25 Then
                                If Not LN = -30 Then
                                    errorMsg = errorMsg & vbCrLf & "Parabolic-S.1528 admits LN values of -15 dB, -20 dB, -25 dB and -30 dB"
                                End If
                            End If
                        End If
                    End If
                    checkDSSelection(row, RXorTX & "Pointing", PointingList, errorMsg)
                    Dim Z As Double
                    Z = DBLParameterToDBL(row, RXorTX & "Z")
                    checkDSValue(row, RXorTX & "Z", "<>=", 0, 1, "0.00", errorMsg)
                ' User-Design patterns take their angles and gains from ';'-separated UserAngle
                ' and UserGain texts, and their pointing from UDAPointing.
                Case "User-Design"
                    checkDSSelection(row, RXorTX & "UDAPointing", PointingList, errorMsg)
                    Dim UDATextAngle As String = STRParameterToString(row, RXorTX & "UserAngle")
                    Dim UDATextGain As String = STRParameterToString(row, RXorTX & "UserGain")
                    ' Angles must start at 0 and then rise strictly. A later pair is compared only
                    ' when both angles are non-zero, and the first pair whenever the second angle
                    ' is non-zero. For example, "0;5;10" passes, while "0;10;5"
                    ' fails. With a single angle the loop does not run, so the first-angle test is
                    ' skipped.
                    Dim UDAAngle As List(Of Double) = getDoubleList(UDATextAngle, ";"c)
                    Dim UDAGain As List(Of Double) = getDoubleList(UDATextGain, ";"c)

                    For index As Integer = 0 To UDAAngle.Count - 2
                        If index = 0 Then
                            If UDAAngle.Item(0) <> 0 Then
                                errorMsg = errorMsg & vbCrLf & "UDA first angle value N/A"
                            End If
                            ' At index 0 the test also reads Item(1). The loop runs only with two
                            ' or more angles, so that item exists.
                            If (UDAAngle.Item(1) - UDAAngle.Item(0)) <= 0 And UDAAngle.Item(1) <> 0 Then
                                errorMsg = errorMsg & vbCrLf & "UDA angles arror"
                            End If
                        End If
                        If index > 0 Then
                            If UDAAngle.Item(index) <> 0 Then
                                If (UDAAngle.Item(index + 1) - UDAAngle.Item(index)) <= 0 And UDAAngle.Item(index + 1) <> 0 Then
                                    errorMsg = errorMsg & vbCrLf & "UDA angles arror"
                                End If
                            End If
                        End If
                    Next

                    ' An empty angle list gets only this message, because the loop above does not
                    ' run.
                    If UDAAngle.Count < 1 Then
                        errorMsg = errorMsg & vbCrLf & "UDA values N/A"
                    End If
                Case "Parabolic-special"
                    checkDSValue(row, RXorTX & "Diameter", ">", 0, "###0.00 m", errorMsg)
                    checkDSValue(row, RXorTX & "Efficiency", "=<>=", 0, 100, "0.00 \%", errorMsg)

                    ' Roll-off start and end must each lie in 0..180 with start strictly below
                    ' end. For example, 10 to 40 passes and 40 to 10 fails.
                    checkDSValue(row, RXorTX & "RollOffStart", "=<>=", 0, 180, "##0.00 deg", errorMsg)
                    checkDSValue(row, RXorTX & "RollOffEnd", "=<>=", 0, 180, "##0.00 deg", errorMsg)
                    checkDSvalueRange(row, RXorTX & "RollOffStart", RXorTX & "RollOffEnd", errorMsg)

                Case Else

            End Select

            ' Minimum D over Lambda for some patterns, using the ratio computed at the top. Other
            ' patterns have no minimum.
            Select Case AntennaType
                Case "Parabolic-APP 7 / Annex 3"
                    If DoverLAMBDA < 35 Then
                        errorMsg = errorMsg & vbCrLf & "Parabolic-APP 7 / Annex 3 requires a D over Lambda >= 35 deg"
                    End If
                Case "Parabolic-S.580"
                    If DoverLAMBDA < 50 Then
                        errorMsg = errorMsg & vbCrLf & "Parabolic-S.580 requires a D over Lambda >= 50 deg"
                    End If
                Case "Parabolic-S.1428"
                    If DoverLAMBDA < 20 Then
                        errorMsg = errorMsg & vbCrLf & "Parabolic-S.1428 requires a D over Lambda >= 20 deg"
                    End If
                Case "Parabolic-RS.1813a"
                    If DoverLAMBDA < 2 Then
                        errorMsg = errorMsg & vbCrLf & "Parabolic-RS.1813a requires a D over Lambda >= 2 deg"
                    End If
                Case "Parabolic-RS.1813p"
                    If DoverLAMBDA < 2 Then
                        errorMsg = errorMsg & vbCrLf & "Parabolic-RS.1813p requires a D over Lambda >= 2 deg"

                    End If
                Case Else

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Returns True when the victim's epoch player has an empty MLTAN and an epoch date or time
    ''' that differs from GeneralInfo. The epoch player is the receiver if it is SAT, EXT or PS,
    ''' otherwise the transmitter if it is SAT or EXT. It returns False when that player's MLTAN is
    ''' set, when no such player exists, or when both epochs agree.
    ''' </summary>
    Public Function CheckDateAndTime(ByVal ds As DataSet) As Boolean
        Dim RXPlayerType As String
        Dim TXPlayerType As String
        Dim GeneralMLTANdate As Date
        Dim GeneralMLTANtime As String
        Dim VictimMLTANdate As Date
        Dim VictimMLTANtime As String
        CheckDateAndTime = False
        Dim VictimRow As DataRow = ds.Tables("VTVRLink").Rows(0)
        Dim GeneralRow As DataRow = ds.Tables("GeneralInfo").Rows(0)
        RXPlayerType = STRParameterToString(VictimRow, "RXPlayerType")
        TXPlayerType = STRParameterToString(VictimRow, "TXPlayerType")
        VictimMLTANtime = ""
        Dim IsSatOrExt As Boolean = False
        Dim IsVictimMLTAN As Boolean = False
        ' The general date is parsed with STRParameterToEpochDate while the time stays as text,
        ' the same way the victim's values are read below.
        GeneralMLTANdate = STRParameterToEpochDate(ds.Tables("GeneralInfo").Rows(0), "EpochDate")
        GeneralMLTANtime = STRParameterToString(ds.Tables("GeneralInfo").Rows(0), "EpochTime")

        ' The receiver takes precedence. With a SAT, EXT or PS receiver the transmitter is never
        ' examined, even if the receiver's MLTAN is set.
        If RXPlayerType = "SAT" Or RXPlayerType = "EXT" Or RXPlayerType = "PS" Then
            If STRParameterToString(VictimRow, "RXMLTAN") = "" Then
                VictimMLTANdate = STRParameterToEpochDate(VictimRow, "RXEpochDate")
                VictimMLTANtime = STRParameterToString(VictimRow, "RXEpochTime")
                IsVictimMLTAN = True
            End If
        ElseIf TXPlayerType = "SAT" Or TXPlayerType = "EXT" Then
            If STRParameterToString(VictimRow, "TXMLTAN") = "" Then
                VictimMLTANdate = STRParameterToEpochDate(VictimRow, "TXEpochDate")
                VictimMLTANtime = STRParameterToString(VictimRow, "TXEpochTime")
                IsVictimMLTAN = True
            End If
        End If

        If IsVictimMLTAN = True Then
            ' Dates are compared as Date values but times as raw text, so "1:00:00" and "01:00:00"
            ' count as different.
            If Date.Compare(GeneralMLTANdate, VictimMLTANdate) <> 0 Then
                CheckDateAndTime = True
            End If
            If GeneralMLTANtime <> VictimMLTANtime Then
                CheckDateAndTime = True
            End If

        End If

    End Function
    ''' <summary>
    ''' Single-bound check. The value is read as a Double, formatted with valueFormat in en-US
    ''' culture so decimals always use a point, and padded to 35 characters. For example, NoiseTemp
    ''' 0 with "####0.00 K" and "&gt;" 0 fails and appends "NoiseTemp = 0.00 K", padded, then "  |
    ''' It shall be &gt; 0.00 K". An unknown checkType returns False with no message.
    ''' </summary>
    Public Function checkDSValue(ByVal rowObj As DataRow, ByVal name As String, ByVal checkType As String, ByVal value As Double, ByVal valueFormat As String, ByRef errorMsg As String) As Boolean
        Dim Result As Boolean = False
        Dim corrente As Double
        Dim errorMsg1 As String
        corrente = DBLParameterToDBL(rowObj, name)
        errorMsg1 = (name & " = " & corrente.ToString(valueFormat, culture_enUS)).PadRight(35)
        Select Case checkType
            Case ">"
                If corrente > value Then
                    Result = True
                Else
                    Result = False
                    errorMsg = errorMsg & vbCrLf & errorMsg1 & "  |  It shall be > " & value.ToString(valueFormat, culture_enUS)
                End If
            Case ">="
                If corrente >= value Then
                    Result = True
                Else
                    Result = False
                    errorMsg = errorMsg & vbCrLf & errorMsg1 & "  |  It shall be >= " & value.ToString(valueFormat, culture_enUS)
                End If
            Case "<"
                If corrente < value Then
                    Result = True
                Else
                    Result = False
                    errorMsg = errorMsg & vbCrLf & errorMsg1 & "  |  It shall be < " & value.ToString(valueFormat, culture_enUS)
                End If
            Case "<="
                If corrente <= value Then
                    Result = True
                Else
                    Result = False
                    errorMsg = errorMsg & vbCrLf & errorMsg1 & "  |  It shall be <= " & value.ToString(valueFormat, culture_enUS)
                End If

        End Select
        Return Result
    End Function
    ''' <summary>
    ''' Two-bound check whose operator text says which ends are inclusive: "&lt;&gt;" excludes both
    ''' ends, "&lt;&gt;=" includes only the upper, "=&lt;&gt;" only the lower and "=&lt;&gt;=" both.
    ''' For example, Eccentricity 1 with "=&lt;&gt;=" 0..1 passes, while Z 0 with "&lt;&gt;=" 0..1
    ''' fails. An unknown checkType returns False with no message.
    ''' </summary>
    Public Function checkDSValue(ByVal rowObj As DataRow, ByVal name As String, ByVal checkType As String, ByVal valueInf As Double, ByVal valueSup As Double, ByVal valueFormat As String, ByRef errorMsg As String) As Boolean
        Dim result As Boolean = False
        Dim corrente As Double
        Dim errorMsg1 As String

        corrente = DBLParameterToDBL(rowObj, name)
        errorMsg1 = (name & " = " & corrente.ToString(valueFormat, culture_enUS)).PadRight(35)
        Select Case checkType
            Case "<>"
                If corrente > valueInf And corrente < valueSup Then
                    result = True
                Else
                    result = False
                    errorMsg = errorMsg & vbCrLf & errorMsg1 & "  |  It shall be > " & valueInf.ToString(valueFormat, culture_enUS) & " and < " & valueSup.ToString(valueFormat, culture_enUS)
                End If
            Case "<>="
                If corrente > valueInf And corrente <= valueSup Then
                    result = True
                Else
                    result = False
                    errorMsg = errorMsg & vbCrLf & errorMsg1 & "  |  It shall be > " & valueInf.ToString(valueFormat, culture_enUS) & " and <= " & valueSup.ToString(valueFormat, culture_enUS)
                End If
            Case "=<>"
                If corrente >= valueInf And corrente < valueSup Then
                    result = True
                Else
                    result = False
                    errorMsg = errorMsg & vbCrLf & errorMsg1 & "  |  It shall be >= " & valueInf.ToString(valueFormat, culture_enUS) & " and < " & valueSup.ToString(valueFormat, culture_enUS)
                End If
            Case "=<>="
                If corrente >= valueInf And corrente <= valueSup Then
                    result = True
                Else
                    result = False
                    errorMsg = errorMsg & vbCrLf & errorMsg1 & "  |  It shall be >= " & valueInf.ToString(valueFormat, culture_enUS) & " and <= " & valueSup.ToString(valueFormat, culture_enUS)
                End If
        End Select
        Return result
    End Function
    ''' <summary>
    ''' Requires the nameInf value to be strictly below the nameSup value, so equal values fail. For
    ''' example, ScanStartAngle 30 with ScanStopAngle 30 appends "ScanStopAngle shall be &gt; than
    ''' ScanStartAngle". Each field's own range is checked separately by the callers.
    ''' </summary>
    Public Function checkDSvalueRange(ByVal rowObj As DataRow, ByVal nameInf As String, ByVal nameSup As String, ByRef errorMsg As String) As Boolean
        checkDSvalueRange = True
        If DBLParameterToDBL(rowObj, nameInf) >= DBLParameterToDBL(rowObj, nameSup) Then
            checkDSvalueRange = False
            errorMsg = errorMsg & vbCrLf & nameSup & " shall be > than " & nameInf
        End If
    End Function

    Public Function checkDateFormat(ByVal rowObj As DataRow, ByVal name As String, ByRef errorMsg As String) As Boolean
        'returns true if the format of the date is plausible, false if it is not.
        checkDateFormat = True
        Dim date_months As String
        Dim date_day As Integer
        Dim date_month As Integer
        Dim date_year As Integer
        Dim listDateString As List(Of String)

        ' Expects "day/month/year" with at least three '/'-separated fields. Fewer fields are
        ' reported as not applicable. The year is not checked, and February accepts 29 in any year.
        date_months = STRParameterToString(rowObj, name)
        listDateString = getStringList(date_months, "/"c)
        If listDateString.Count < 3 Then
            errorMsg = errorMsg & vbCrLf & name & " = " & date_months & "  not applicable"
            Return False
        End If
        ' Each part is read by getDBLfromTEXT and narrowed to Integer, so fractional text is
        ' rounded before the tests.
        date_day = getDBLfromTEXT(listDateString(0))
        date_month = getDBLfromTEXT(listDateString(1))
        date_year = getDBLfromTEXT(listDateString(2))

        ' A month outside 1..12 fails here and matches no branch below. For valid months,
        ' "31/04/2020" fails because April allows 30, while "31/05/2020" passes.
        If date_day <= 0 Or date_month <= 0 Then checkDateFormat = False
        If date_month > 12 Then checkDateFormat = False

        Select Case date_month
            Case 1, 3, 5, 7, 8, 10, 12
                If date_day > 31 Then
                    checkDateFormat = False
                End If
            Case 2
                If date_day > 29 Then
                    checkDateFormat = False
                End If
            Case 4, 6, 9, 11
                If date_day > 30 Then
                    checkDateFormat = False
                End If

        End Select
        If Not checkDateFormat Then
            errorMsg = errorMsg & vbCrLf & name & " = " & date_months & "  not applicable"
        End If
    End Function
    Public Function checkTimeFormat(ByVal rowObj As DataRow, ByVal name As String, ByRef errorMsg As String) As Boolean
        'returns true if the format of the time is plausibile, false if it is not.

        checkTimeFormat = True
        Dim date_time As String
        Dim hours As Integer
        Dim mins As Integer
        Dim secs As Integer
        Dim listTimeString As List(Of String)

        date_time = STRParameterToString(rowObj, name)

        listTimeString = getStringList(date_time, ":"c)
        ' Expects "h:m:s" with at least three ':' fields. Any extra fields are ignored.
        If listTimeString.Count < 3 Then
            errorMsg = errorMsg & vbCrLf & name & " = " & date_time & "  not applicable"
            Return False
        End If
        hours = getDBLfromTEXT(listTimeString(0))
        mins = getDBLfromTEXT(listTimeString(1))
        secs = getDBLfromTEXT(listTimeString(2))


        ' All bounds are inclusive, so "24:60:60" passes, while "25:00:00" and "12:61:00" fail.
        If hours < 0 Or hours > 24 Then
            checkTimeFormat = False
        End If
        If mins < 0 Or mins > 60 Then
            checkTimeFormat = False
        End If
        If secs < 0 Or secs > 60 Then
            checkTimeFormat = False
        End If
        If Not checkTimeFormat Then
            errorMsg = errorMsg & vbCrLf & name & " = " & date_time & "  not applicable"
        End If
    End Function
    ''' <summary>
    ''' When VcmAcmMode is set, the ';'-separated angle and gain lists must have equal length and
    ''' the angles must be positive and strictly rising. The first problem appends one message and
    ''' returns False, and with the mode off the result is always True. For example, angles
    ''' "5;10;20" with three gains pass, and "5;5" fails.
    ''' </summary>
    Private Function checkVcmAcm(ByVal row As DataRow, ByRef errorMsg As String) As Boolean

        If STRParameterToBOOLEAN(row, "VcmAcmMode") = True Then
            Dim VcmAcmAngles As List(Of Double) = getDoubleList(STRParameterToString(row, "VcmAcmAngle"), ";"c)
            Dim VcmAcmGains As List(Of Double) = getDoubleList(STRParameterToString(row, "VcmAcmGain"), ";"c)

            If VcmAcmAngles.Count <> VcmAcmGains.Count Then
                errorMsg = errorMsg & vbCrLf & "VCMACM Angle and Gains not valid"
                Return False
            End If
            If VcmAcmAngles.Count > 1 Then
                For index As Integer = 0 To VcmAcmAngles.Count - 2
                    ' Only the angles before the last are tested for sign. The list must rise
                    ' strictly from a positive first angle, so the last angle is positive too.
                    If VcmAcmAngles.Item(index) <= 0 Then
                        errorMsg = errorMsg & vbCrLf & "VCMACM Angle and Gains not valid"
                        Return False
                    End If
                    If VcmAcmAngles.Item(index + 1) - VcmAcmAngles.Item(index) <= 0 Then
                        errorMsg = errorMsg & vbCrLf & "VCMACM Angle and Gains not valid"
                        Return False
                    End If
                Next
            ElseIf VcmAcmAngles.Count = 1 Then
                If VcmAcmAngles.Item(0) <= 0 Then
                    errorMsg = errorMsg & vbCrLf & "VCMACM Angle and Gains not valid"
                    Return False
                End If
            ElseIf VcmAcmAngles.Count = 0 Then
                errorMsg = errorMsg & vbCrLf & "VCMACM Angle and Gains not valid"
                Return False
            End If

        End If
        Return True
    End Function
End Module
