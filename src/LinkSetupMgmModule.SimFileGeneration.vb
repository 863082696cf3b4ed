' Builds a simulation XML file by merging one victim link file and a list of interferer link files
' into a target DataSet prepared by initDS, then writes that DataSet to disk. The victim file
' supplies the general-info settings and the single victim link row. Each interferer file adds one
' target interferer row for every link row it holds. Each source and target link row pair is
' passed in turn to NewDS_Dynamic, NewDS_Pars and NewDS_Antenna. NewDS_Dynamic chooses which
' position columns to copy from the transmitter and receiver player types of the source row.
Imports System.IO
Imports System.Xml
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports
Imports DevExpress.XtraEditors.Container
Imports DevExpress.Utils

Partial Module LinkSetupMgmModule

#Region "Generate SimFile"
    ''' <summary>
    ''' Returns the full path written, or the literal "ERROR" if anything throws.
    ''' InterfererFilepathList and SubsetIDList are matched by index.
    ''' </summary>
    Public Function OLDGenerateSimulationFile(ByVal VictimFilepath As String, ByVal InterfererFilepathList As List(Of String), ByVal SubsetIDList As List(Of String), ByVal SimFileGeneratorObj As SimulationFileGeneratorForm, ByVal outputFolder As String, ByVal outputFilename As String) As String
        Try
            Dim SourceDS = New DataSet
            Dim Generic_SourceDS As DataSet
            Dim Generic_TargetDS As DataSet
            Dim SourceDT As DataTable
            Dim Gen_SourceDR As DataRow
            Dim Gen_TargetDR As DataRow
            Dim VL_TargetDR As DataRow
            Dim IL_TargetDR As DataRow
            Dim Gen_targetLinkDR As DataRow
            Dim Gen_sourceLinkDR As DataRow
            Dim VL_sourceLinkDR As DataRow
            Dim IL_sourceLinkDR As DataRow
            Dim index As Integer
            Dim SetPointer As Integer

            ' INITIALISE DATASETS
            Generic_SourceDS = New DataSet
            Generic_TargetDS = New DataSet
            ' initDS must run before the Rows(0) lookups below, which expect the target
            ' GeneralInfo, VTVRLink and ITIRLink tables to already hold a first row.
            initDS(Generic_TargetDS)
            ' READ VICTIM XML FILE
            ReadXML(Generic_SourceDS, VictimFilepath)

            ' Only the first GeneralInfo row of the victim file is used; a file without one throws
            ' and ends in the "ERROR" return.
            Gen_SourceDR = Generic_SourceDS.Tables("GeneralInfo").Rows(0)
            Gen_TargetDR = Generic_TargetDS.Tables("GeneralInfo").Rows(0)

            ' Victim files may name their link table either "Link" or "VTVRLink"; only its first
            ' row is read.
            If Generic_SourceDS.Tables.Contains("Link") Then
                Gen_sourceLinkDR = Generic_SourceDS.Tables("Link").Rows(0)
            Else
                Gen_sourceLinkDR = Generic_SourceDS.Tables("VTVRLink").Rows(0)
            End If

            ' FILLS GENERAL INFO
            Gen_TargetDR("Io") = STRParameterToString(Gen_SourceDR, "Io")
            Gen_TargetDR("IoReferenceBW") = STRParameterToString(Gen_SourceDR, "IoReferenceBW")
            Gen_TargetDR("NoverI") = STRParameterToString(Gen_SourceDR, "NoverI")
            ' The criteria are copied only when non-empty, so an empty source value leaves the
            ' target column as initDS left it.
            If STRParameterToString(Gen_SourceDR, "IoCriterion1") <> "" Then
                Gen_TargetDR("IoCriterion1") = STRParameterToString(Gen_SourceDR, "IoCriterion1")
            End If
            If STRParameterToString(Gen_SourceDR, "IoCriterion2") <> "" Then
                Gen_TargetDR("IoCriterion2") = STRParameterToString(Gen_SourceDR, "IoCriterion2")
            End If
            ' RXIFIC is read from the victim link row, not from GeneralInfo. It chooses between
            ' the protection-criterion fields and the Es/No, C/(N+I) and C/I set.
            If STRParameterToBOOLEAN(Gen_sourceLinkDR, "RXIFIC") Then
                Gen_TargetDR("ProtectionCriterion") = STRParameterToString(Gen_SourceDR, "ProtectionCriterion")
                ' At most one of IFICIoNo or IFICLinkDeg is copied, selected by exact string match
                ' on the criterion text; any other text copies neither.
                If STRParameterToString(Gen_SourceDR, "ProtectionCriterion") = "Io over No" Then
                    Gen_TargetDR("IFICIoNo") = STRParameterToString(Gen_SourceDR, "IFICIoNo")
                End If
                If STRParameterToString(Gen_SourceDR, "ProtectionCriterion") = "Link degradation" Then
                    Gen_TargetDR("IFICLinkDeg") = STRParameterToString(Gen_SourceDR, "IFICLinkDeg")
                End If

            Else
                Gen_TargetDR("EsoverNoIo") = STRParameterToString(Gen_SourceDR, "EsoverNoIo")
                Gen_TargetDR("CoverNI") = STRParameterToString(Gen_SourceDR, "CoverNI")
                Gen_TargetDR("CoverI") = STRParameterToString(Gen_SourceDR, "CoverI")
            End If
            ' REC363 is written as "False" whatever the victim file says.
            Gen_TargetDR("REC363") = "False"

            ' FILLS VICTIM LINK
            VL_sourceLinkDR = Generic_TargetDS.Tables("VTVRLink").Rows(0)
            NewDS_Dynamic(Gen_sourceLinkDR, VL_sourceLinkDR)
            ' The third argument is True here for the victim and False for interferers below.
            NewDS_Pars(Gen_sourceLinkDR, VL_sourceLinkDR, True)
            NewDS_Antenna("RX", Gen_sourceLinkDR, VL_sourceLinkDR)
            ' RXIFIC is read from the target row, so this sees only what the calls above or initDS
            ' wrote there. When it is set, the transmit antenna is not copied.
            If Not STRParameterToBOOLEAN(VL_sourceLinkDR, "RXIFIC") Then
                NewDS_Antenna("TX", Gen_sourceLinkDR, VL_sourceLinkDR)
            End If

            ' FILLS INTERFERER LINK
            IL_sourceLinkDR = Generic_TargetDS.Tables("ITIRLink").Rows(0)
            ' SetPointer counts interferer rows written. The first one reuses the ITIRLink row
            ' created by initDS; later ones append rows. Example: files holding 3 and 1 link rows
            ' fill row 0, append 3 more, and give NumberOfInterferers "4".
            SetPointer = 0

            For setCount As Integer = 0 To InterfererFilepathList.Count - 1
                ' The victim DataSet is no longer needed, so the variable is reused for each
                ' interferer file.
                Generic_SourceDS = New DataSet
                SourceDT = New DataTable
                ReadXML(Generic_SourceDS, InterfererFilepathList(setCount))

                ' Interferer files may name their link table "Link" or "ITIRLink"; every row in it
                ' is taken.
                If Generic_SourceDS.Tables.Contains("Link") Then
                    SourceDT = Generic_SourceDS.Tables("Link")
                Else
                    SourceDT = Generic_SourceDS.Tables("ITIRLink")
                End If

                For i As Integer = 0 To SourceDT.Rows.Count - 1

                    If SetPointer <> 0 Then
                        Generic_TargetDS.Tables("ITIRLink").Rows.Add()
                        IL_sourceLinkDR = Generic_TargetDS.Tables("ITIRLink").Rows(Generic_TargetDS.Tables("ITIRLink").Rows.Count - 1)
                    End If

                    ' A multi-row file carries a SubsetID on each row. A single-row file takes
                    ' SubsetIDList(setCount) instead, so the list needs an entry at that index.
                    If SourceDT.Rows.Count > 1 Then
                        IL_sourceLinkDR("SubsetID") = STRParameterToString(SourceDT.Rows(i), "SubsetID")
                    Else
                        IL_sourceLinkDR("SubsetID") = SubsetIDList(setCount)
                    End If
                    NewDS_Dynamic(SourceDT.Rows(i), IL_sourceLinkDR)
                    NewDS_Pars(SourceDT.Rows(i), IL_sourceLinkDR, False)
                    ' Only the transmit antenna is copied for interferers.
                    NewDS_Antenna("TX", SourceDT.Rows(i), IL_sourceLinkDR)
                    SetPointer += 1

                Next

            Next


            ' FIXES EXTENSION
            Gen_TargetDR("NumberOfInterferers") = SetPointer.ToString()
            ExternalFileHandlerModule.FixExtension(outputFilename, "xml")

            ' WRITE SimFile
            WriteXML(Generic_TargetDS, outputFolder & "\" & outputFilename)

            ' The returned path is built the same way as the written one, joining folder and name
            ' with a backslash.
            Return outputFolder & "\" & outputFilename

        Catch ex As Exception

            ' All failures, including missing tables, rows or columns and write errors, collapse
            ' into this sentinel, so callers must compare against "ERROR" rather than catch.
            Return "ERROR"

        End Try
    End Function


    ''' <summary>
    ''' Copies the orbital or ground-position columns for the transmitter and then the receiver,
    ''' choosing columns by each player type. Returns the concatenated error messages, or an empty
    ''' string when every copy succeeds. A type outside SAT, GSO, ES and EXT copies only the type
    ''' column.
    ''' </summary>
    Private Function NewDS_Dynamic(ByVal OldRow As DataRow, ByRef Newrow As DataRow) As String
        Dim errors As String
        errors = ""
        Newrow("TXPlayerType") = STRParameterToString(OldRow, "TXPlayerType")
        Select Case STRParameterToString(OldRow, "TXPlayerType")

            Case "SAT"
                ' Each case has its own Try, so a missing column in the TX half records a message
                ' but still lets the RX half run.
                Try
                    Newrow("TXSemiMajorAxis") = STRParameterToString(OldRow, "TXSemiMajorAxis")
                    Newrow("TXEccentricity") = STRParameterToString(OldRow, "TXEccentricity")
                    Newrow("TXInclination") = STRParameterToString(OldRow, "TXInclination")
                    ' A non-SSO orbit takes right ascension and epoch. An SSO orbit takes MLTAN
                    ' instead and gets the SSO flag set to the literal "True".
                    If Not STRParameterToBOOLEAN(OldRow, "TXSSO") Then
                        Newrow("TXRightAscension") = STRParameterToString(OldRow, "TXRightAscension")
                        Newrow("TXEpochDate") = STRParameterToString(OldRow, "TXEpochDate")
                        Newrow("TXEpochTime") = STRParameterToString(OldRow, "TXEpochTime")
                    Else
                        Newrow("TXMLTAN") = STRParameterToString(OldRow, "TXMLTAN")
                        Newrow("TXSSO") = "True"
                    End If
                    Newrow("TXPerigeeArgument") = STRParameterToString(OldRow, "TXPerigeeArgument")
                    Newrow("TXMeanAnomaly") = STRParameterToString(OldRow, "TXMeanAnomaly")
                    Newrow("TXPlayerID") = STRParameterToString(OldRow, "TXPlayerID")
                    ' TXMinimumRange is copied only when the receiver is an earth station.
                    If STRParameterToString(OldRow, "TXPlayerType") = "SAT" And STRParameterToString(OldRow, "RXPlayerType") = "ES" Then
                        Newrow("TXMinimumRange") = STRParameterToString(OldRow, "TXMinimumRange")
                    End If
                Catch ex As Exception
                    ' Messages are appended with no separator, so TX and RX failures run together
                    ' in the returned string.
                    errors = errors & "Error during DS GENERATION: TX SATELLITE DYNAMICS"
                End Try
            ' GSO players carry only a longitude and an ID.
            Case "GSO"
                Try
                    Newrow("TXLongitude") = STRParameterToString(OldRow, "TXLongitude")
                    Newrow("TXPlayerID") = STRParameterToString(OldRow, "TXPlayerID")
                Catch ex As Exception
                    errors = errors & "Error during DS GENERATION: TX GSO DYNAMICS"
                End Try

            Case "ES"
                Try
                    Newrow("TXPlayerID") = STRParameterToString(OldRow, "TXPlayerID")
                    Newrow("TXLongitude") = STRParameterToString(OldRow, "TXLongitude")
                    Newrow("TXLatitude") = STRParameterToString(OldRow, "TXLatitude")
                    Newrow("TXAltitude") = STRParameterToString(OldRow, "TXAltitude")
                    Newrow("TXMinElevation") = STRParameterToString(OldRow, "TXMinElevation")
                Catch ex As Exception
                    errors = errors & "Error during DS GENERATION: TX ES DYNAMICS"
                End Try

            ' External players take a file name and epoch instead of orbital elements. As with
            ' SAT, minimum range is copied only for an earth-station receiver.
            Case "EXT"
                Try
                    Newrow("TXExternalFileName") = STRParameterToString(OldRow, "TXExternalFileName")
                    Newrow("TXPlayerID") = STRParameterToString(OldRow, "TXPlayerID")
                    Newrow("TXEpochDate") = STRParameterToString(OldRow, "TXEpochDate")
                    Newrow("TXEpochTime") = STRParameterToString(OldRow, "TXEpochTime")
                    If STRParameterToString(OldRow, "TXPlayerType") = "EXT" And STRParameterToString(OldRow, "RXPlayerType") = "ES" Then
                        Newrow("TXMinimumRange") = STRParameterToString(OldRow, "TXMinimumRange")
                    End If

                Catch ex As Exception
                    errors = errors & "Error during DS GENERATION: TX EXT DYNAMICS"
                End Try

        End Select

        ' The RX half mirrors the TX half but has no minimum-range column in any case.
        Newrow("RXPlayerType") = STRParameterToString(OldRow, "RXPlayerType")
        Select Case STRParameterToString(OldRow, "RXPlayerType")

            Case "SAT"
                Try
                    Newrow("RXSemiMajorAxis") = STRParameterToString(OldRow, "RXSemiMajorAxis")
                    Newrow("RXEccentricity") = STRParameterToString(OldRow, "RXEccentricity")
                    Newrow("RXInclination") = STRParameterToString(OldRow, "RXInclination")
                    If Not STRParameterToBOOLEAN(OldRow, "RXSSO") Then
                        Newrow("RXRightAscension") = STRParameterToString(OldRow, "RXRightAscension")
                        Newrow("RXEpochDate") = STRParameterToString(OldRow, "RXEpochDate")
                        Newrow("RXEpochTime") = STRParameterToString(OldRow, "RXEpochTime")
                    Else
                        Newrow("RXMLTAN") = STRParameterToString(OldRow, "RXMLTAN")
                        Newrow("RXSSO") = "True"
                    End If
                    Newrow("RXPerigeeArgument") = STRParameterToString(OldRow, "RXPerigeeArgument")
                    Newrow("RXMeanAnomaly") = STRParameterToString(OldRow, "RXMeanAnomaly")
                    Newrow("RXPlayerID") = STRParameterToString(OldRow, "RXPlayerID")
                Catch ex As Exception
                    errors = errors & "Error during DS GENERATION: RX SATELLITE DYNAMICS"

                End Try

            Case "GSO"
                Try
                    Newrow("RXLongitude") = STRParameterToString(OldRow, "RXLongitude")
                    Newrow("RXPlayerID") = STRParameterToString(OldRow, "RXPlayerID")

                Catch ex As Exception
                    errors = errors & "Error during DS GENERATION: RX GSO DYNAMICS"

                End Try


            Case "ES"
                Try
                    Newrow("RXPlayerID") = STRParameterToString(OldRow, "RXPlayerID")
                    Newrow("RXLongitude") = STRParameterToString(OldRow, "RXLongitude")
                    Newrow("RXLatitude") = STRParameterToString(OldRow, "RXLatitude")
                    Newrow("RXAltitude") = STRParameterToString(OldRow, "RXAltitude")
                    Newrow("RXMinElevation") = STRParameterToString(OldRow, "RXMinElevation")

                Catch ex As Exception
                    errors = errors & "Error during DS GENERATION: RX ES DYNAMICS"
                End Try


            Case "EXT"
                Try
                    Newrow("RXExternalFileName") = STRParameterToString(OldRow, "RXExternalFileName")
                    Newrow("RXPlayerID") = STRParameterToString(OldRow, "RXPlayerID")
                    Newrow("RXEpochDate") = STRParameterToString(OldRow, "RXEpochDate")
                    Newrow("RXEpochTime") = STRParameterToString(OldRow, "RXEpochTime")

                Catch ex As Exception
                    errors = errors & "Error during DS GENERATION: RX EXT DYNAMICS"
                End Try
        End Select

        ' OLDGenerateSimulationFile discards this value, so these messages reach the caller only
        ' through direct calls.
        Return errors

    End Function


#End Region

End Module
