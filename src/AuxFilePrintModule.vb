' Writes simulation results to text files in the output folder: rows where a step falls below its
' criterion, time series of link parameters, interference metrics, CDF tables, daily statistics
' for C/I below 20 dB, histograms, PFD against elevation, and EPFD lists. Public writers read from
' ResultsStatisticsCls and SimulationCls objects. The per-link printers pass each parameter to
' WriteLinkParTS. Most writers rebuild the time axis with getTransmissionTime, which keeps the
' time of each step whose link status is 2 or more, and index the per-step result lists with a
' counter over those same steps, so list lengths must match that axis. Numbers use the en-US
' culture from FormatAndConstantModule, and most public writers catch any exception and show a
' modal MsgPopUp warning instead of rethrowing.
Imports System.IO

''' <summary>
''' No field keeps state between calls. Each writer builds its own path from the output folder,
''' setup name and a fixed suffix, and opens it with StreamWriter(path), which creates the file or
''' truncates one already there, so a second run overwrites earlier output.
''' </summary>
Module AuxFilePrintModule

    ''' <summary>
    ''' Function that print the Excess table on file
    ''' </summary>
    ''' <param name="ResultsStatisticsObj"></param>
    ''' <param name="SimulationObj"></param>
    ''' <remarks></remarks>
    Public Sub PrintExcessTable(ByVal ResultsStatisticsObj As ResultsStatisticsCls, ByVal SimulationObj As SimulationCls)

        ' Any exception inside is caught below, so the caller never sees a failure from this
        ' writer.
        Try
            ' When isCompleteTS is False, nothing is written and no warning is shown.
            If ResultsStatisticsObj.isCompleteTS Then
                ' Path is OutputFolderPath, a backslash, SetupName, OutputFileSuffix and
                ' "_EXCESS.txt". For example, folder "Out", setup "Run1" and suffix "_A" give
                ' "Out\Run1_A_EXCESS.txt".
                Dim OpenFileName As String = ResultsStatisticsObj.OutputFolderPath & "\" & ResultsStatisticsObj.SetupName
                OpenFileName = OpenFileName & ResultsStatisticsObj.OutputFileSuffix & "_EXCESS.txt"

                ' Using disposes the writer even when a later step throws, so the file handle is
                ' released before the Catch shows its warning.
                Using MyFile2 As New System.IO.StreamWriter(OpenFileName)
                Dim i As Integer
                Dim IoCrit, NoverIcrit, DoverICrit, EboverNoIoCrit, CoverNICrit As Single
                Dim NoverIexcess As Single
                ' These locals first hold the system criteria printed in the header. Later, inside
                ' the loop, the same variables are overwritten with each step's measured values,
                ' while the criteria are read again from SystemObj for each comparison.
                IoCrit = SimulationObj.SystemObj.IoCrit
                NoverIcrit = SimulationObj.SystemObj.NoverICrit
                DoverICrit = SimulationObj.SystemObj.DoverICrit
                EboverNoIoCrit = SimulationObj.SystemObj.EboverNoIoCrit
                CoverNICrit = SimulationObj.SystemObj.CoverNICrit

                Dim CIexcess, EsNoIoExcess, CaNIexcess As Single
                ' Fixed-point format with two decimals and trailing blanks. For example, 3.456
                ' gives "3.46     ", which PadLeft(17) then right-aligns under its 17-character
                ' header cell.
                Dim NumberFormat As String = "########0.00     "
                Dim timeTag As New Date
                Dim String2Write1, String2Write2 As String
                Dim LinkDataRow As String = ""
                Dim InterfIndex As Integer
                Dim ListCounter As Integer
                ' Two header lines are built together. The first holds column titles and the
                ' second holds the criterion value under each title, so every appended title has a
                ' matching appended value.
                String2Write1 = "   Time [s] ,      Time Tag     "
                String2Write2 = "  Criterion ,                   "
                ' Column sets follow the victim flags: one-way adds Io, IFIC adds No/Io, and
                ' neither flag adds four columns, or two when isCarrierOnly. VB's And does not
                ' short-circuit, but every operand is a plain Boolean flag here.
                If ResultsStatisticsObj.isOneWayVictim Then
                    String2Write1 = String2Write1 & ", Io [dBW/m2/kHz] "
                    String2Write2 = String2Write2 & "," & IoCrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                End If
                If ResultsStatisticsObj.isIFICVictim Then
                    String2Write1 = String2Write1 & ",     No/Io [dB]  "
                    String2Write2 = String2Write2 & "," & NoverIcrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                End If
                ' This is the full-metric case. Its four columns must stay in the same order as
                ' the data row built further down (No/Io, C/I, Es/(No+Io), Ca/(N+I)).
                If Not ResultsStatisticsObj.isIFICVictim And Not ResultsStatisticsObj.isOneWayVictim And Not ResultsStatisticsObj.isCarrierOnly Then
                    String2Write1 = String2Write1 & ",     No/Io [dB]  "
                    String2Write1 = String2Write1 & ",     C/I [dB]    "
                    String2Write1 = String2Write1 & ", Es/(No+Io) [dB] "
                    String2Write1 = String2Write1 & ",   Ca/(N+I) [dB] "
                    String2Write2 = String2Write2 & "," & NoverIcrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                    String2Write2 = String2Write2 & "," & DoverICrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                    String2Write2 = String2Write2 & "," & EboverNoIoCrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                    String2Write2 = String2Write2 & "," & CoverNICrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)

                End If
                ' Carrier-only case: only No/Io and Ca/(N+I) columns, in the same order as the
                ' carrier-only data rows below.
                If Not ResultsStatisticsObj.isIFICVictim And Not ResultsStatisticsObj.isOneWayVictim And ResultsStatisticsObj.isCarrierOnly Then
                    String2Write1 = String2Write1 & ",     No/Io [dB]  "
                    String2Write1 = String2Write1 & ",   Ca/(N+I) [dB] "
                    String2Write2 = String2Write2 & "," & NoverIcrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                    String2Write2 = String2Write2 & "," & CoverNICrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)

                End If

                ' Titles, criteria, then an empty line separate the header from the data rows.
                MyFile2.WriteLine(String2Write1)
                MyFile2.WriteLine(String2Write2)
                MyFile2.WriteLine("")

                Dim TransmissionTimeList As List(Of Single)

                ' Starts at -1 so the first step with status 2 or more raises it to 0, the first
                ' index of the result lists and of TransmissionTimeList.
                InterfIndex = -1


                ' Uses the same status-2-or-more rule as the InterfIndex counter below, so
                ' TransmissionTimeList(InterfIndex) is the time of step i. For example, statuses
                ' [0,2,4,1,4] with a step of 10 give the list [10,20,40], and at i = 2 InterfIndex
                ' is 1, giving time 20.
                TransmissionTimeList = getTransmissionTime(SimulationObj.SystemObj.VTVRLink.StatisticObj.LinkStatus, SimulationObj.SimulationStep)
                For i = 0 To SimulationObj.SystemObj.VTVRLink.StatisticObj.LinkStatus.Count - 1

                    ' The counter advances on every step with status 2 or more, including steps
                    ' that are never written. Skipping this for non-written steps would shift
                    ' every later lookup into the result lists.
                    If SimulationObj.SystemObj.VTVRLink.StatisticObj.LinkStatus(i) >= 2 Then
                        InterfIndex = InterfIndex + 1
                    End If
                    ' Only steps whose status is exactly 4 are tested against the criteria.
                    If SimulationObj.SystemObj.VTVRLink.StatisticObj.LinkStatus(i) = 4 Then
                        ' NoverIcrit now holds the step's No/Io value, and the excess is that
                        ' value minus the system criterion. A negative excess means the step is
                        ' below its criterion; for example, 8.5 against 10 gives -1.5, which
                        ' triggers a row.
                        NoverIcrit = ResultsStatisticsObj.NoIoList(InterfIndex)
                        NoverIexcess = NoverIcrit - SimulationObj.SystemObj.NoverICrit

                        ' The wall-clock tag is the simulation start plus the step's offset in
                        ' seconds.
                        timeTag = SimulationObj.InitialSimulationTime.AddSeconds(TransmissionTimeList(InterfIndex))
                        Dim timeSecond As String = TransmissionTimeList(InterfIndex).ToString("#########0  ", FormatAndConstantModule.culture_enUS).PadLeft(12)

                        ' Full-metric case: each step value is read from its list at the same
                        ' InterfIndex, and each excess is taken against the matching system
                        ' criterion.
                        If Not ResultsStatisticsObj.isOneWayVictim And Not ResultsStatisticsObj.isIFICVictim And Not ResultsStatisticsObj.isCarrierOnly Then
                            DoverICrit = ResultsStatisticsObj.CIList(InterfIndex)
                            EboverNoIoCrit = ResultsStatisticsObj.EsNoIoList(InterfIndex)
                            CoverNICrit = ResultsStatisticsObj.CaNIList(InterfIndex)

                            CIexcess = DoverICrit - SimulationObj.SystemObj.DoverICrit
                            EsNoIoExcess = EboverNoIoCrit - SimulationObj.SystemObj.EboverNoIoCrit
                            CaNIexcess = CoverNICrit - SimulationObj.SystemObj.CoverNICrit

                            ' A row is written when any of the four excesses is negative. Each row
                            ' shows the step's measured values, not the excesses. VB's Or
                            ' evaluates all four comparisons.
                            If NoverIexcess < 0 Or CIexcess < 0 Or EsNoIoExcess < 0 Or CaNIexcess < 0 Then
                                LinkDataRow = TransmissionTimeList(InterfIndex).ToString("#########0  ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                                ' The day-first date pattern is formatted with the en-US culture
                                ' so separators do not change with the machine's locale. The
                                ' result is padded to 19 characters to sit under the "Time Tag"
                                ' header.
                                LinkDataRow = LinkDataRow & "," & timeTag.ToString("dd/MM/yyyy HH:mm:ss", FormatAndConstantModule.culture_enUS).PadLeft(19)

                                LinkDataRow = LinkDataRow & "," & NoverIcrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                                LinkDataRow = LinkDataRow & "," & DoverICrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                                LinkDataRow = LinkDataRow & "," & EboverNoIoCrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                                LinkDataRow = LinkDataRow & "," & CoverNICrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)

                                MyFile2.WriteLine(LinkDataRow)
                            End If
                        End If

                        ' Carrier-only case: only the No/Io and Ca/(N+I) excesses decide whether a
                        ' row is written, matching the two header columns.
                        If Not ResultsStatisticsObj.isOneWayVictim And Not ResultsStatisticsObj.isIFICVictim And ResultsStatisticsObj.isCarrierOnly Then
                            CoverNICrit = ResultsStatisticsObj.CaNIList(InterfIndex)
                            CaNIexcess = CoverNICrit - SimulationObj.SystemObj.CoverNICrit

                            If NoverIexcess < 0 Or CaNIexcess < 0 Then
                                LinkDataRow = TransmissionTimeList(InterfIndex).ToString("#########0  ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                                LinkDataRow = LinkDataRow & "," & timeTag.ToString("dd/MM/yyyy HH:mm:ss", FormatAndConstantModule.culture_enUS).PadLeft(19)

                                LinkDataRow = LinkDataRow & "," & NoverIcrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                                LinkDataRow = LinkDataRow & "," & CoverNICrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                                MyFile2.WriteLine(LinkDataRow)
                            End If

                        End If

                        ' One-way case: the row prints the step's Io value, but the test for
                        ' writing it uses the No/Io excess computed above.
                        If ResultsStatisticsObj.isOneWayVictim Then
                            IoCrit = ResultsStatisticsObj.IoList(InterfIndex)

                            If NoverIexcess < 0 Then
                                LinkDataRow = TransmissionTimeList(InterfIndex).ToString("#########0  ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                                LinkDataRow = LinkDataRow & "," & timeTag.ToString("dd/MM/yyyy HH:mm:ss", FormatAndConstantModule.culture_enUS).PadLeft(19)
                                LinkDataRow = LinkDataRow & "," & IoCrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                                MyFile2.WriteLine(LinkDataRow)

                            End If
                        End If

                        ' IFIC case: a single No/Io column, written when that excess is negative.
                        If ResultsStatisticsObj.isIFICVictim Then
                            If NoverIexcess < 0 Then
                                LinkDataRow = TransmissionTimeList(InterfIndex).ToString("#########0  ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                                LinkDataRow = LinkDataRow & "," & timeTag.ToString("dd/MM/yyyy HH:mm:ss", FormatAndConstantModule.culture_enUS).PadLeft(19)

                                LinkDataRow = LinkDataRow & "," & NoverIcrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)

                                MyFile2.WriteLine(LinkDataRow)
                            End If
                        End If

                    End If
                Next
                MyFile2.Close()
                End Using
            End If
        Catch ex As Exception
            Dim MsgPopUpObj As New MsgPopUp("WARNING! Error on writing Excess file")
            ' Any error ends in this modal warning and the method returns normally, so the caller
            ' goes on with its next report. The pop-up is disposed whatever the answer.
            MsgPopUpObj.ShowDialog()
            MsgPopUpObj.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Function that print all te link parameters time series
    ''' </summary>
    ''' <param name="SimulationObj"></param>
    ''' <remarks></remarks>
    Public Sub PrintAllLinkParsTS(ByRef SimulationObj As SimulationCls)

        ' Writes one time-series file per enabled parameter, first for the VTVR link, then for
        ' each ITVR link, then for each ITIR link, all through WriteLinkParTS.
        Try
            Dim LinkToPrint As LinkCls
            Dim LinkName As String
            Dim index As Integer

            ' The VTVR link is always named "VTVR" in file names.
            LinkToPrint = SimulationObj.SystemObj.VTVRLink
            LinkName = "VTVR"

            ' isToBePrinted gates every file of a link. Each Store flag then gates one parameter
            ' file.
            If LinkToPrint.StatisticObj.isToBePrinted Then

                If LinkToPrint.StatisticObj.StoreElevation Then
                    WriteLinkParTS(SimulationObj.SystemObj.VTVRLink, SimulationObj, "Elevation", LinkName)
                End If

                If LinkToPrint.StatisticObj.StoreAngleAndGain Then
                    WriteLinkParTS(SimulationObj.SystemObj.VTVRLink, SimulationObj, "AngleAndGain", LinkName)
                End If

                If LinkToPrint.StatisticObj.StoreRangeDoppler Then
                    WriteLinkParTS(SimulationObj.SystemObj.VTVRLink, SimulationObj, "RangeAndDoppler", LinkName)
                End If

                If LinkToPrint.StatisticObj.StoreLinkBudget Then
                    WriteLinkParTS(SimulationObj.SystemObj.VTVRLink, SimulationObj, "LinkBudget", LinkName)
                End If

                ' The position file is written if either side is stored. WriteLinkParTS then adds
                ' only the columns of the stored sides.
                If LinkToPrint.StatisticObj.StorePositionRX Or LinkToPrint.StatisticObj.StorePositionTX Then
                    WriteLinkParTS(SimulationObj.SystemObj.VTVRLink, SimulationObj, "Position", LinkName)
                End If
            End If

            For index = 0 To SimulationObj.SystemObj.ITVRLink.Count - 1
                LinkToPrint = SimulationObj.SystemObj.ITVRLink(index)
                ' ITVR links are numbered from 1 in file names: list index 0 becomes "ITVR1".
                LinkName = "ITVR" & (index + 1).ToString()

                If LinkToPrint.StatisticObj.isToBePrinted Then

                    If LinkToPrint.StatisticObj.StoreElevation Then
                        WriteLinkParTS(LinkToPrint, SimulationObj, "Elevation", LinkName)
                    End If

                    If LinkToPrint.StatisticObj.StoreAngleAndGain Then
                        WriteLinkParTS(LinkToPrint, SimulationObj, "AngleAndGain", LinkName)
                    End If

                    If LinkToPrint.StatisticObj.StoreRangeDoppler Then
                        WriteLinkParTS(LinkToPrint, SimulationObj, "RangeAndDoppler", LinkName)
                    End If

                    If LinkToPrint.StatisticObj.StoreLinkBudget Then
                        WriteLinkParTS(LinkToPrint, SimulationObj, "LinkBudget", LinkName)
                    End If

                    If LinkToPrint.StatisticObj.StorePositionRX Or LinkToPrint.StatisticObj.StorePositionTX Then
                        WriteLinkParTS(LinkToPrint, SimulationObj, "Position", LinkName)
                    End If
                End If

            Next
            ' ITIR links get only Position and Elevation files here, even when other Store flags
            ' are set.
            For index = 0 To SimulationObj.SystemObj.ITIRLink.Count - 1

                LinkName = "ITIR" & (index + 1).ToString()
                LinkToPrint = SimulationObj.SystemObj.ITIRLink(index)
                If LinkToPrint.StatisticObj.isToBePrinted Then
                    If LinkToPrint.StatisticObj.StorePositionRX Or LinkToPrint.StatisticObj.StorePositionTX Then
                        WriteLinkParTS(LinkToPrint, SimulationObj, "Position", LinkName)
                    End If
                    If LinkToPrint.StatisticObj.StoreElevation Then
                        WriteLinkParTS(LinkToPrint, SimulationObj, "Elevation", LinkName)
                    End If
                End If
            Next

        Catch ex As Exception
            ' An exception stops the remaining files. Files already written stay on disk.
            Dim MsgPopUpObj As New MsgPopUp("WARNING! Error on writing time series")
            MsgPopUpObj.ShowDialog()
            MsgPopUpObj.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Function that write the selected link parameter on file 
    ''' </summary>
    ''' <param name="SimulationObj"></param>
    ''' <param name="LinkObj"></param>
    ''' <param name="index"></param>
    ''' <remarks></remarks>
    Public Sub PrintSingleLinkParsTS(ByRef SimulationObj As SimulationCls, ByVal LinkObj As LinkCls, ByVal index As Integer)
        Dim LinkName As String = ""
        Try

            ' The export dialog collects the paths of the files written below and is shown once at
            ' the end.
            Dim MsgPopUp_ExportFileObj As New MsgPopUp_ExportFile()

            ' The VTVR branch reads its Store flags from LinkObj but writes the data of
            ' SimulationObj.SystemObj.VTVRLink.
            If LinkObj.LinkType = "VTVR" Then
                LinkName = "VTVR"
                If LinkObj.StatisticObj.StoreElevation Then
                    WriteLinkParTS(SimulationObj.SystemObj.VTVRLink, SimulationObj, "Elevation", "VTVR")
                End If

                If LinkObj.StatisticObj.StoreAngleAndGain Then
                    WriteLinkParTS(SimulationObj.SystemObj.VTVRLink, SimulationObj, "AngleAndGain", "VTVR")
                End If

                If LinkObj.StatisticObj.StoreRangeDoppler Then
                    WriteLinkParTS(SimulationObj.SystemObj.VTVRLink, SimulationObj, "RangeAndDoppler", "VTVR")
                End If

                If LinkObj.StatisticObj.StoreLinkBudget Then
                    WriteLinkParTS(SimulationObj.SystemObj.VTVRLink, SimulationObj, "LinkBudget", "VTVR")
                End If

                If LinkObj.StatisticObj.StorePositionRX Or LinkObj.StatisticObj.StorePositionTX Then
                    WriteLinkParTS(SimulationObj.SystemObj.VTVRLink, SimulationObj, "Position", "VTVR")
                End If
            End If


            ' ITVR and ITIR links share one branch here, so an ITIR link gets all five parameter
            ' files, unlike in PrintAllLinkParsTS.
            If LinkObj.LinkType = "ITVR" Or LinkObj.LinkType = "ITIR" Then
                ' index is appended as given, without adding 1; index 2 gives "ITIR2". To produce
                ' the same file name as PrintAllLinkParsTS, index must be 1-based.
                LinkName = LinkObj.LinkType & (index).ToString()
                If LinkObj.StatisticObj.StoreElevation Then
                    WriteLinkParTS(LinkObj, SimulationObj, "Elevation", LinkName)
                End If

                If LinkObj.StatisticObj.StoreAngleAndGain Then
                    WriteLinkParTS(LinkObj, SimulationObj, "AngleAndGain", LinkName)
                End If

                If LinkObj.StatisticObj.StoreRangeDoppler Then
                    WriteLinkParTS(LinkObj, SimulationObj, "RangeAndDoppler", LinkName)
                End If

                If LinkObj.StatisticObj.StoreLinkBudget Then
                    WriteLinkParTS(LinkObj, SimulationObj, "LinkBudget", LinkName)
                End If

                If LinkObj.StatisticObj.StorePositionRX Or LinkObj.StatisticObj.StorePositionTX Then
                    WriteLinkParTS(LinkObj, SimulationObj, "Position", LinkName)
                End If


            End If
            ' These paths repeat the naming pattern used in WriteLinkParTS, so a change to one
            ' must be made in both or the dialog will list files that do not exist. If LinkType
            ' matches no branch, LinkName stays empty and only the paths are listed.
            If LinkObj.StatisticObj.StoreElevation Then
                MsgPopUp_ExportFileObj.addFile(SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_" & LinkName & "_Elevation_TimeSeries.txt")
            End If

            If LinkObj.StatisticObj.StoreAngleAndGain Then
                MsgPopUp_ExportFileObj.addFile(SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_" & LinkName & "_AngleAndGain_TimeSeries.txt")
            End If

            If LinkObj.StatisticObj.StoreRangeDoppler Then
                MsgPopUp_ExportFileObj.addFile(SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_" & LinkName & "_RangeAndDoppler_TimeSeries.txt")
            End If

            If LinkObj.StatisticObj.StoreLinkBudget Then
                MsgPopUp_ExportFileObj.addFile(SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_" & LinkName & "_LinkBudget_TimeSeries.txt")
            End If

            If LinkObj.StatisticObj.StorePositionRX Or LinkObj.StatisticObj.StorePositionTX Then
                MsgPopUp_ExportFileObj.addFile(SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_" & LinkName & "_Position_TimeSeries.txt")
            End If

            ' Modal: the caller continues only after the user closes the dialog.
            MsgPopUp_ExportFileObj.ShowDialog()

            MsgPopUp_ExportFileObj.Dispose()
        Catch ex As Exception
            Dim MsgPopUpObj As New MsgPopUp("WARNING! Error on writing time series")
            MsgPopUpObj.ShowDialog()
            MsgPopUpObj.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Writes one parameter file named
    ''' OutputFolderPath\SetupName_LinkName_Parameter_TimeSeries.txt, for example
    ''' "Run1_ITVR2_Elevation_TimeSeries.txt". There is no Try here, so any exception propagates to
    ''' the Catch of the printer that called it.
    ''' </summary>
    Private Sub WriteLinkParTS(ByVal LinkObj As LinkCls, ByVal SimulationObj As SimulationCls, ByVal ParameterToWrite As String, LinkName As String)

        Dim OpenFileName As String = ""
        Dim TimeSeriesFile As StreamWriter
        Dim LinkDataRow As String = ""
        Dim InterfIndex, TotInterf As Integer
        Dim ListCounter As Integer = 0
        ' Three decimals for link parameters, against two in the interference files.
        Dim NumberFormat As String = "###########0.000    "
        Dim RAAPos(1), RAAvel(1), TXPos(1), TXvel(1), RxCrossAng(1), TxCrossAng(1) As Single
        Dim time As New Date
        Dim TransmissionTimeList As New List(Of Single)

        ' The time axis depends on the link type: VTVR and ITIR use steps with status 2 or more,
        ' ITVR uses status 3 or more. For example, statuses [2,3,1,3] with a step of 5 give
        ' [0,5,15] for transmission and [5,15] for interference.
        If LinkObj.LinkType = "VTVR" Then
            TransmissionTimeList = getTransmissionTime(LinkObj.StatisticObj.LinkStatus, SimulationObj.SimulationStep)
        End If
        If LinkObj.LinkType = "ITIR" Then
            TransmissionTimeList = getTransmissionTime(LinkObj.StatisticObj.LinkStatus, SimulationObj.SimulationStep)
        End If
        If LinkObj.LinkType = "ITVR" Then
            TransmissionTimeList = getInterferenceTime(LinkObj.StatisticObj.LinkStatus, SimulationObj.SimulationStep)
        End If

        ' Any other ParameterToWrite value falls through every Case and writes nothing.
        Select Case ParameterToWrite
            Case "Elevation"
                If LinkObj.StatisticObj.StoreElevation Then

                    OpenFileName = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_" & LinkName & "_" & ParameterToWrite & "_TimeSeries.txt"
                    ' The writer is opened here and closed at the end of the block. An exception
                    ' between the two propagates with the file still open.
                    TimeSeriesFile = New StreamWriter(OpenFileName)

                    OpenFileName = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_" & ParameterToWrite & "_TimeSeries.txt"
                    If LinkObj.LinkType = "VTVR" Then
                        ' The header names the link type. A type other than these three gets no
                        ' header line.
                        TimeSeriesFile.WriteLine("          Time [s]  ,     Time Tag       ,   VTVR Elevation [deg]   ")
                    ElseIf LinkObj.LinkType = "ITVR" Then
                        TimeSeriesFile.WriteLine("          Time [s]  ,     Time Tag       ,   ITVR Elevation [deg]   ")
                    ElseIf LinkObj.LinkType = "ITIR" Then
                        TimeSeriesFile.WriteLine("          Time [s]  ,     Time Tag       ,   ITIR Elevation [deg]   ")
                    End If

                    ' Rows are written only when the time axis and the stored elevations have
                    ' equal length. Otherwise the file keeps just its header.
                    If TransmissionTimeList.Count = LinkObj.StatisticObj.Elevation.Count Then
                        For i = 0 To LinkObj.StatisticObj.Elevation.Count - 1
                            time = SimulationObj.InitialSimulationTime.AddSeconds(TransmissionTimeList(i))
                            ' Column widths are 20, 20 and 27 characters, chosen to line up under
                            ' the header text above.
                            TimeSeriesFile.WriteLine(TransmissionTimeList(i).ToString("#########0 ", FormatAndConstantModule.culture_enUS).PadLeft(20) _
                                   & "," & time.ToString("dd/MM/yyyy HH:mm:ss", FormatAndConstantModule.culture_enUS).PadLeft(20) _
                                   & "," & LinkObj.StatisticObj.Elevation(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(27))
                        Next
                    End If
                    TimeSeriesFile.Close()
                End If

            Case "AngleAndGain"
                If LinkObj.StatisticObj.StoreAngleAndGain Then

                    OpenFileName = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_" & LinkName & "_" & ParameterToWrite & "_TimeSeries.txt"
                    TimeSeriesFile = New StreamWriter(OpenFileName)
                    ListCounter = 0

                    ' ListCounter stays 0 unless the lengths match, and then neither the header
                    ' nor any rows are written, leaving an empty file.
                    If TransmissionTimeList.Count = LinkObj.StatisticObj.RXCrossAngle.Count Then
                        ListCounter = LinkObj.StatisticObj.RXCrossAngle.Count
                    End If
                    If ListCounter > 0 Then

                        If LinkObj.LinkType = "VTVR" Then
                            ' Only VTVR and ITVR have a header here. An ITIR link still gets data
                            ' rows with no header.
                            TimeSeriesFile.WriteLine("          Time [s]  ,      Time Tag      ,    VR Angle towards VT [deg]    ,    VR Gain towards VT [dBi]    ,     VT Angle towards VR [deg]   ,    VT Gain towards VR [dBi]    ")

                        End If
                        If LinkObj.LinkType = "ITVR" Then
                            TimeSeriesFile.WriteLine("          Time [s]  ,      Time Tag      , VR Cross Angle towards IT [deg] , VR Cross Gain towards IT [dBi] , IT Cross Angle towards VR [deg] , IT Cross Gain towards VR [dBi] ")

                        End If
                        For i = 0 To ListCounter - 1
                            time = SimulationObj.InitialSimulationTime.AddSeconds(TransmissionTimeList(i))
                            LinkDataRow = TransmissionTimeList(i).ToString("#########0 ", FormatAndConstantModule.culture_enUS).PadLeft(20) _
                                & "," & time.ToString("dd/MM/yyyy HH:mm:ss", FormatAndConstantModule.culture_enUS).PadLeft(20)
                            ' RXGain, TXCrossAngle and TXGain are indexed with the same i, so they
                            ' must be at least as long as RXCrossAngle.
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.RXCrossAngle(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(33)
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.RXGain(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(32)
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.TXCrossAngle(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(33)
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.TXGain(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(32)
                            TimeSeriesFile.WriteLine(LinkDataRow)
                        Next
                    End If
                    TimeSeriesFile.Close()
                End If
            Case "RangeAndDoppler"
                If LinkObj.StatisticObj.StoreRangeDoppler Then
                    OpenFileName = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_" & LinkName & "_" & ParameterToWrite & "_TimeSeries.txt"
                    TimeSeriesFile = New StreamWriter(OpenFileName)
                    ListCounter = 0
                    ' Same length check as above, against Range. Doppler must be at least as long
                    ' as Range.
                    If TransmissionTimeList.Count = LinkObj.StatisticObj.Range.Count Then
                        ListCounter = LinkObj.StatisticObj.Range.Count
                    End If
                    If ListCounter > 0 Then
                        ' The header embeds the link type, for example "VTVR Range [km]".
                        TimeSeriesFile.WriteLine("          Time [s]  ,      Time Tag      ,  " & LinkObj.LinkType & " Range [km]   ,  " & LinkObj.LinkType & " Doppler [kHz] ")
                        For i = 0 To ListCounter - 1
                            time = SimulationObj.InitialSimulationTime.AddSeconds(TransmissionTimeList(i))
                            LinkDataRow = TransmissionTimeList(i).ToString("#########0 ", FormatAndConstantModule.culture_enUS).PadLeft(20) _
                                & "," & time.ToString("dd/MM/yyyy HH:mm:ss", FormatAndConstantModule.culture_enUS).PadLeft(20)
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.Range(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(20)
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.Doppler(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(20)
                            TimeSeriesFile.WriteLine(LinkDataRow)
                        Next
                    End If
                    TimeSeriesFile.Close()
                End If
            Case "Position"

                ' Unlike the other cases, this one tests no Store flag before opening the file;
                ' callers call it only when RX or TX positions are stored. Finally closes the file
                ' even when a row throws, before the exception reaches the caller.
                OpenFileName = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_" & LinkName & "_" & ParameterToWrite & "_TimeSeries.txt"
                TimeSeriesFile = New StreamWriter(OpenFileName)
                Try
                ListCounter = 0

                ' The row count comes from the position lists, not from the time axis. When both
                ' sides are stored, the TX count replaces the RX count. TransmissionTimeList must
                ' have at least that many entries, or the indexing below throws.
                If LinkObj.StatisticObj.StorePositionRX And LinkObj.StatisticObj.PositionRX_X.Count <> 0 Then
                    ListCounter = LinkObj.StatisticObj.PositionRX_X.Count
                End If
                If LinkObj.StatisticObj.StorePositionTX And LinkObj.StatisticObj.PositionTX_X.Count <> 0 Then
                    ListCounter = LinkObj.StatisticObj.PositionTX_X.Count
                End If
                If ListCounter > 0 Then
                    LinkDataRow = "          Time [s]  ,      Time Tag      "
                    ' Header columns are added for each stored side in RX-then-TX order, the same
                    ' order as the values in each row.
                    If LinkObj.StatisticObj.StorePositionRX Then
                        LinkDataRow = LinkDataRow & ",      RX X [km]     ,      RX Y [km]     ,      RX Z [km]     "
                    End If
                    If LinkObj.StatisticObj.StorePositionTX Then
                        LinkDataRow = LinkDataRow & ",      TX X [km]     ,      TX Y [km]     ,      TX Z [km]     "
                    End If

                    TimeSeriesFile.WriteLine(LinkDataRow)

                    For i = 0 To ListCounter - 1
                        time = SimulationObj.InitialSimulationTime.AddSeconds(TransmissionTimeList(i))
                        LinkDataRow = TransmissionTimeList(i).ToString("#########0 ", FormatAndConstantModule.culture_enUS).PadLeft(20) _
                            & "," & time.ToString("dd/MM/yyyy HH:mm:ss", FormatAndConstantModule.culture_enUS).PadLeft(20)
                        If LinkObj.StatisticObj.StorePositionRX Then
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.PositionRX_X(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(20)
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.PositionRX_Y(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(20)
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.PositionRX_Z(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(20)

                        End If
                        If LinkObj.StatisticObj.StorePositionTX Then
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.PositionTX_X(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(20)
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.PositionTX_Y(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(20)
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.PositionTX_Z(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(20)
                        End If
                        If LinkObj.StatisticObj.StorePositionRX Or LinkObj.StatisticObj.StorePositionTX Then
                            TimeSeriesFile.WriteLine(LinkDataRow)
                        End If


                    Next
                End If
                Finally
                TimeSeriesFile.Close()
                End Try

            Case "LinkBudget"
                If LinkObj.StatisticObj.StoreLinkBudget Then

                    OpenFileName = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_" & LinkName & "_" & ParameterToWrite & "_TimeSeries.txt"
                    TimeSeriesFile = New StreamWriter(OpenFileName)
                    Dim PFDunitMeasure As String = ""
                    ' The PFD unit label is chosen by comparing TransmittedFrequency with 10. For
                    ' example, 2 gives "[dBW/m2/4kHz]" and 12 gives "[dBW/m2/MHz]".
                    If LinkObj.TransmittedFrequency < 10 Then
                        PFDunitMeasure = "[dBW/m2/4kHz] "
                    End If
                    If LinkObj.TransmittedFrequency >= 10 Then
                        PFDunitMeasure = "[dBW/m2/MHz] "
                    End If

                    ListCounter = 0

                    ' Rows require the time axis and SpaceLoss to have equal length. ReceivedPower
                    ' and the per-type lists must be at least that long.
                    If TransmissionTimeList.Count = LinkObj.StatisticObj.SpaceLoss.Count Then
                        ListCounter = LinkObj.StatisticObj.SpaceLoss.Count
                    End If
                    If ListCounter > 0 Then
                        ' Base columns are free-space loss and received power. VTVR adds carrier
                        ' and data power, ITVR adds the two fraction columns, and ITIR adds
                        ' neither.
                        LinkDataRow = "          Time [s]  ,      Time Tag      ," & LinkObj.LinkType & " Free Space Loss [dB]," & LinkObj.LinkType & " Received Power [dBW]"
                        If LinkObj.LinkType = "VTVR" Then
                            LinkDataRow = LinkDataRow & ",    Carrier Power [dBW]  ,     Data Power [dBW]    "
                        End If
                        If LinkObj.LinkType = "ITVR" Then
                            LinkDataRow = LinkDataRow & ", Carrier Int. Frac. [dB] , Data Int. Frac. [dB]    "
                        End If

                        ' PFD columns appear only when the receiver's PlayerType is "ES". The same
                        ' test is repeated for every row, so header and data keep the same column
                        ' count.
                        If LinkObj.Receiver.PlayerType = "ES" Then
                            If LinkObj.LinkType = "VTVR" Then
                                LinkDataRow = LinkDataRow & ",    Victim PFD " & PFDunitMeasure & ",    Victim PFD excess [dB]     "
                            End If
                            If LinkObj.LinkType = "ITVR" Then
                                LinkDataRow = LinkDataRow & ", Interference PFD " & PFDunitMeasure & ", Interference PFD excess [dB]  "
                            End If

                        End If
                        TimeSeriesFile.WriteLine(LinkDataRow)
                        For i = 0 To ListCounter - 1
                            time = SimulationObj.InitialSimulationTime.AddSeconds(TransmissionTimeList(i))
                            LinkDataRow = TransmissionTimeList(i).ToString("#########0 ", FormatAndConstantModule.culture_enUS).PadLeft(20) _
                                & "," & time.ToString("dd/MM/yyyy HH:mm:ss", FormatAndConstantModule.culture_enUS).PadLeft(20)
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.SpaceLoss(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(25)
                            LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.ReceivedPower(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(25)

                            If LinkObj.LinkType = "VTVR" Then
                                LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.ReceivedCarrierPower(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(25)
                                LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.ReceivedDataPower(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(25)
                            ElseIf LinkObj.LinkType = "ITVR" Then
                                LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.CarrierLoopFraction(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(25)
                                LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.DataLoopFraction(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(25)

                            End If

                            If LinkObj.Receiver.PlayerType = "ES" Then
                                ' PFD and PFDexcess share the same index and are padded to 32
                                ' characters.
                                LinkDataRow = LinkDataRow & "," & LinkObj.StatisticObj.PFD(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(32) & "," & LinkObj.StatisticObj.PFDexcess(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(32)
                            End If
                            TimeSeriesFile.WriteLine(LinkDataRow)
                        Next
                    End If
                    TimeSeriesFile.Close()
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Writes an elevation histogram and CDF table only when ChartType is "CDFAndHistogram" and the
    ''' parameter is "Elevation". Any other combination does nothing. The name uses LinkType rather
    ''' than LinkName, for example "Run1_VTVR_ElevationHistogram&amp;CDF.txt".
    ''' </summary>
    Private Sub WriteLinkParsHist(ByVal LinkObj As LinkCls, ByVal SimulationObj As SimulationCls, ByVal ChartType As String, ByVal ParameterToWrite As String, LinkName As String)

        Dim OpenFileName As String = ""
        Dim HistogramFile As StreamWriter
        Dim LinkDataRow As String = ""
        Dim NumberFormat As String = "###########0.00    "
        Dim Elevation(1), ElevPDF(1), ElevCDF(1), ElevCDF360(1), ElevHistogram(1), TotalTime(1) As Single

        If ChartType = "CDFAndHistogram" Then

            Select Case ParameterToWrite
                Case "Elevation"
                    OpenFileName = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_" & LinkObj.LinkType & "_" & ParameterToWrite & "Histogram&CDF.txt"
                    HistogramFile = New StreamWriter(OpenFileName)

                    ' 180 bins of 0.5 starting at 0 span 0 to 90 degrees.
                    Dim Bin As Single = 0.5
                    Dim Bin_Number As Integer = 180
                    Dim MinVal As Single = 0
                    If LinkObj.LinkType = "VTVR" Then
                        HistogramFile.WriteLine("   Elevation [deg] , Probability wrt transmission time , Probability wrt total simulation time, Cumulative Probability wrt transmission time , Cumulative Probability wrt total simulation time")
                    End If

                    If LinkObj.LinkType = "ITVR" Then
                        HistogramFile.WriteLine("   Elevation [deg] , Probability wrt Interference time , Probability wrt total simulation time, Cumulative Probability wrt Interference time , Cumulative Probability wrt total simulation time")
                    End If

                    ' Always true with the constants above. It guards the ReDim sizes if those
                    ' constants change.
                    If Bin_Number > 1 And Bin > 0 Then
                        ReDim Elevation(Bin_Number - 1)
                        ReDim ElevPDF(Bin_Number - 1)
                        ReDim ElevCDF(Bin_Number - 1)
                        ReDim ElevCDF360(Bin_Number - 1)
                        ReDim ElevHistogram(Bin_Number - 1)
                        ReDim TotalTime(Bin_Number - 1)
                        ' At least two elevation samples are needed, otherwise the file keeps only
                        ' its header.
                        If LinkObj.StatisticObj.Elevation.Count > 1 Then
                            ' The MathModule routines fill the arrays passed in. The first call
                            ' normalises with NumberOfStep, the second with the VTVRContact of the
                            ' first single-link statistics entry, and GenerateHistogram fills
                            ' per-bin counts into TotalTime.
                            MathModule.GenerateCDF(LinkObj.StatisticObj.Elevation, Elevation, ElevPDF, Bin, Bin_Number, MinVal, SimulationObj.NumberOfStep, True)
                            MathModule.GenerateCDF(LinkObj.StatisticObj.Elevation, ElevCDF, ElevCDF360, Bin, Bin_Number, MinVal, SimulationObj.SimulationResults.SingleLinkStatisticsList(0).VTVRContact, True)
                            MathModule.GenerateHistogram(LinkObj.StatisticObj.Elevation, ElevHistogram, TotalTime, Bin, Bin_Number, MinVal)

                            For i = 0 To ElevPDF.Count - 1
                                LinkDataRow = Elevation(i).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(20)
                                ' Percent of stored samples in the bin. For example, 30 of 600
                                ' samples gives 5.00. The next column divides the same count by
                                ' NumberOfStep instead.
                                LinkDataRow = LinkDataRow & " , " & ((TotalTime(i) * 100 / LinkObj.StatisticObj.Elevation.Count).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(12))
                                LinkDataRow = LinkDataRow & " , " & ((TotalTime(i) * 100 / SimulationObj.NumberOfStep).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(12))
                                LinkDataRow = LinkDataRow & " , " & ((ElevPDF(i)) * 100).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(12)
                                LinkDataRow = LinkDataRow & " , " & ((ElevCDF360(i)) * 100).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(12)
                                HistogramFile.WriteLine(LinkDataRow)
                            Next
                        End If
                    End If

                    HistogramFile.Close()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Writes the interference metric time series to SetupName plus OutputFileSuffix plus
    ''' "_METRICS_TS.txt", then offers the file in the export dialog.
    ''' </summary>
    Public Sub PrintInterferenceParsTimeSeries(ByVal ResultsStatisticsObj As ResultsStatisticsCls, ByVal SimulationObj As SimulationCls)

        Dim MyFile As StreamWriter
        Dim LinkDataRow As String = ""
        Dim InterfIndex, TotInterf As Integer
        Dim NumberFormat As String = "########0.00   "

        Try
            Dim OpenFileName As String = ResultsStatisticsObj.OutputFolderPath & "\" & ResultsStatisticsObj.SetupName
            OpenFileName = OpenFileName & ResultsStatisticsObj.OutputFileSuffix & "_METRICS_TS.txt"

            Dim TransmissionTimeList As List(Of Single)
            ' The time axis comes from the VTVR link statuses and is indexed in step with IoList
            ' and the other metric lists.
            TransmissionTimeList = getTransmissionTime(SimulationObj.SystemObj.VTVRLink.StatisticObj.LinkStatus, SimulationObj.SimulationStep)

            MyFile = New StreamWriter(OpenFileName)
            TotInterf = 0
            Dim time As New Date
            ' Rows require the time axis and IoList to have equal, non-zero length. Otherwise the
            ' file is still created, left empty and offered.
            If TransmissionTimeList.Count = ResultsStatisticsObj.IoList.Count And ResultsStatisticsObj.IoList.Count > 0 Then
                TotInterf = ResultsStatisticsObj.IoList.Count
            End If

            If TotInterf > 0 Then

                ' The column set is chosen by VTVRLink.isOneWay, not by isOneWayVictim. When
                ' neither one-way nor IFIC, all five metrics are written. One-way wins over IFIC,
                ' giving only Io. IFIC alone gives Io and No/Io.
                If Not SimulationObj.SystemObj.VTVRLink.isOneWay And Not ResultsStatisticsObj.isIFICVictim Then
                    MyFile.WriteLine("   Time [s] ,      Time Tag     , Io [dBW/m2/kHz] ,     No/Io [dB]  ,      C/I [dB]   , Es/(No+Io) [dB] , Ca/(N+I) [dB]  ")

                    For InterfIndex = 0 To TotInterf - 1

                        time = SimulationObj.InitialSimulationTime.AddSeconds(TransmissionTimeList(InterfIndex))

                        ' Time is padded to 12 characters and the tag to 19, the same widths as
                        ' the excess file.
                        LinkDataRow = TransmissionTimeList(InterfIndex).ToString("#########0  ", FormatAndConstantModule.culture_enUS).PadLeft(12) & "," & time.ToString("dd/MM/yyyy HH:mm:ss", FormatAndConstantModule.culture_enUS).PadLeft(19)
                        LinkDataRow = LinkDataRow & "," & ResultsStatisticsObj.IoList(InterfIndex).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                        LinkDataRow = LinkDataRow & "," & ResultsStatisticsObj.NoIoList(InterfIndex).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                        LinkDataRow = LinkDataRow & "," & ResultsStatisticsObj.CIList(InterfIndex).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                        LinkDataRow = LinkDataRow & "," & ResultsStatisticsObj.EsNoIoList(InterfIndex).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                        LinkDataRow = LinkDataRow & "," & ResultsStatisticsObj.CaNIList(InterfIndex).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                        MyFile.WriteLine(LinkDataRow)

                    Next


                ElseIf SimulationObj.SystemObj.VTVRLink.isOneWay Then
                    MyFile.WriteLine("   Time [s] ,      Time Tag     , Io [dBW/m2/kHz] ")
                    For InterfIndex = 0 To TotInterf - 1
                        time = SimulationObj.InitialSimulationTime.AddSeconds(TransmissionTimeList(InterfIndex))
                        LinkDataRow = TransmissionTimeList(InterfIndex).ToString("#########0  ", FormatAndConstantModule.culture_enUS).PadLeft(12) & "," & time.ToString("dd/MM/yyyy HH:mm:ss", FormatAndConstantModule.culture_enUS).PadLeft(19)
                        LinkDataRow = LinkDataRow & "," & ResultsStatisticsObj.IoList(InterfIndex).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                        MyFile.WriteLine(LinkDataRow)
                    Next
                ElseIf ResultsStatisticsObj.isIFICVictim Then
                    MyFile.WriteLine("   Time [s] ,      Time Tag     , Io [dBW/m2/kHz] ,    No/Io [dB]  ")
                    For InterfIndex = 0 To TotInterf - 1
                        time = SimulationObj.InitialSimulationTime.AddSeconds(TransmissionTimeList(InterfIndex))
                        LinkDataRow = TransmissionTimeList(InterfIndex).ToString("#########0  ", FormatAndConstantModule.culture_enUS).PadLeft(12) & "," & time.ToString("dd/MM/yyyy HH:mm:ss", FormatAndConstantModule.culture_enUS).PadLeft(19)
                        LinkDataRow = LinkDataRow & "," & ResultsStatisticsObj.IoList(InterfIndex).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                        LinkDataRow = LinkDataRow & "," & ResultsStatisticsObj.NoIoList(InterfIndex).ToString(NumberFormat, FormatAndConstantModule.culture_enUS).PadLeft(17)
                        MyFile.WriteLine(LinkDataRow)
                    Next
                End If
            End If

            ' The file is closed before it is offered, so the dialog sees the complete content.
            MyFile.Close()
            Dim MsgPopUp_ExportFileObj As New MsgPopUp_ExportFile()

            MsgPopUp_ExportFileObj.addFile(OpenFileName)

            MsgPopUp_ExportFileObj.ShowDialog()
            MsgPopUp_ExportFileObj.Dispose()
        Catch ex As Exception
            Dim MsgPopUpObj As New MsgPopUp("WARNING! Error on writing interference Pars time series")
            MsgPopUpObj.ShowDialog()
            MsgPopUpObj.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' InterferenceCDF holds pairs of rows per metric: an even row with bin values and the next odd
    ''' row with counts. Rows 0/1 are Io, 2/3 No/Io margin, 4/5 C/I, 6/7 Es/(No+Io) and 8/9
    ''' Ca/(N+I), in the header order. Each pair prints the value, its percentage of VTVRContact and
    ''' its percentage of NumberOfStep.
    ''' </summary>
    Public Sub PrintInterferenceCDF(ByVal InterferenceCDF(,) As Double, ByVal BinNumber As Integer, ByVal BinSize As Single, ByVal ReferenceBW As Double, ByVal ResultsStatisticsObj As ResultsStatisticsCls, ByVal OnDemand As Boolean)
        Dim OpenFileName As String
        Dim MyFile As StreamWriter
        Dim LinkDataRow As String = ""
        Dim InterfIndex, TotInterf As Integer
        Dim NumberFormat As String = "########0.00   "

        Dim IoRefBWunitMeasure As String

        Const WidthColumn As Integer = 12

        Try
            OpenFileName = ResultsStatisticsObj.OutputFolderPath & "\" & ResultsStatisticsObj.SetupName
            ' The bin size is part of the name, formatted with the en-US culture. For example, 0.5
            ' gives "Run1_A_CDF_0.5.txt".
            OpenFileName = OpenFileName & ResultsStatisticsObj.OutputFileSuffix & "_CDF_" & BinSize.ToString(FormatAndConstantModule.culture_enUS) & ".txt"
            MyFile = New StreamWriter(OpenFileName)
            Dim RowDataInfo As String = ""
            Dim IoValBin As String
            Dim PercValBin As String
            Dim PercValBinWithRes As String

            Dim RowHead1 As String
            Dim RowHead2 As String

            ' The unit label for the Io column comes from ReferenceBWmodule for the given
            ' reference bandwidth.
            IoRefBWunitMeasure = ReferenceBWmodule.getIoRefBWUnitMeasure_bracket(ReferenceBW)



            ' RowHead1 heads the Io group with its unit, and RowHead2 heads every margin group in
            ' dB.
            RowHead2 = "      [dB]   ,   P% wrt CT  ,   P% wrt ST "
            RowHead1 = IoRefBWunitMeasure.PadLeft(12) & " ,   P% wrt CT  ,   P% wrt ST "

            If ResultsStatisticsObj.isOneWayVictim Then
                MyFile.WriteLine("                     Io                     ")
                MyFile.WriteLine(RowHead1)

            ElseIf Not ResultsStatisticsObj.isOneWayVictim Then
                If ResultsStatisticsObj.isIFICVictim Then
                    MyFile.WriteLine("                     Io                       ,,,,              No/Io Margin         ")
                    ' The "    , ,  " separator leaves an empty column between groups. Data rows
                    ' use the same separator, so each group lines up under its title.
                    MyFile.WriteLine(RowHead1 & "    , ,  " & RowHead2)
                ElseIf Not ResultsStatisticsObj.isIFICVictim Then
                    If Not ResultsStatisticsObj.isCarrierOnly Then
                        MyFile.WriteLine("                     Io                       ,,,,                 No/Io Margin                  ,,,,                  C/I Margin                  ,,,,                Es/(No+Io) Margin              ,,,,                Ca/(N+I) Margin             ")
                        MyFile.WriteLine(RowHead1 & "    , ,  " & RowHead2 & "    , ,  " & RowHead2 & "    , ,  " & RowHead2 & "    , ,  " & RowHead2)
                    ElseIf ResultsStatisticsObj.isCarrierOnly Then
                        MyFile.WriteLine("                     Io                       ,,,,                 No/Io Margin                  ,,,,                Ca/(N+I) Margin             ")
                        MyFile.WriteLine(RowHead1 & "    , ,  " & RowHead2 & "    , ,  " & RowHead2)
                    End If
                End If
            End If

            MyFile.WriteLine("")
            ' One row per bin. BinNumber must not exceed the second dimension of the array.
            For BinIndex = 0 To BinNumber - 1
                IoValBin = InterferenceCDF(0, BinIndex).ToString("####0.00 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)

                ' Count divided by VTVRContact, times 100. For example, 250 of 1000 gives
                ' "25.000000", and against a NumberOfStep of 5000 the next column shows
                ' "5.000000". VB's / always divides in floating point.
                PercValBin = (InterferenceCDF(1, BinIndex) / ResultsStatisticsObj.VTVRContact * 100).ToString("0.000000 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)

                PercValBinWithRes = (InterferenceCDF(1, BinIndex) / ResultsStatisticsObj.NumberOfStep * 100).ToString("0.000000 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)

                RowDataInfo = IoValBin & " , " & PercValBin & " , " & PercValBinWithRes

                ' Groups are appended under the same flag tests as the header: Io always, No/Io
                ' unless one-way, C/I and Es/(No+Io) only when neither IFIC nor carrier-only, and
                ' Ca/(N+I) unless IFIC.
                If Not ResultsStatisticsObj.isOneWayVictim Then
                    IoValBin = InterferenceCDF(2, BinIndex).ToString("####0.00 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)
                    PercValBin = (InterferenceCDF(3, BinIndex) / ResultsStatisticsObj.VTVRContact * 100).ToString("0.000000 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)
                    PercValBinWithRes = (InterferenceCDF(3, BinIndex) / ResultsStatisticsObj.NumberOfStep * 100).ToString("0.000000 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)
                    RowDataInfo = RowDataInfo & "    , ,  " & IoValBin & " , " & PercValBin & " , " & PercValBinWithRes

                    If Not ResultsStatisticsObj.isIFICVictim Then

                        If Not ResultsStatisticsObj.isCarrierOnly Then
                            IoValBin = InterferenceCDF(4, BinIndex).ToString("####0.00 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)
                            PercValBin = (InterferenceCDF(5, BinIndex) / ResultsStatisticsObj.VTVRContact * 100).ToString("0.000000 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)
                            PercValBinWithRes = (InterferenceCDF(5, BinIndex) / ResultsStatisticsObj.NumberOfStep * 100).ToString("0.000000 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)
                            RowDataInfo = RowDataInfo & "    , ,  " & IoValBin & " , " & PercValBin & " , " & PercValBinWithRes

                            IoValBin = InterferenceCDF(6, BinIndex).ToString("####0.00 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)
                            PercValBin = (InterferenceCDF(7, BinIndex) / ResultsStatisticsObj.VTVRContact * 100).ToString("0.000000 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)
                            PercValBinWithRes = (InterferenceCDF(7, BinIndex) / ResultsStatisticsObj.NumberOfStep * 100).ToString("0.000000 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)
                            RowDataInfo = RowDataInfo & "    , ,  " & IoValBin & " , " & PercValBin & " , " & PercValBinWithRes
                        End If

                        IoValBin = InterferenceCDF(8, BinIndex).ToString("####0.00 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)
                        PercValBin = (InterferenceCDF(9, BinIndex) / ResultsStatisticsObj.VTVRContact * 100).ToString("0.000000 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)
                        PercValBinWithRes = (InterferenceCDF(9, BinIndex) / ResultsStatisticsObj.NumberOfStep * 100).ToString("0.000000 ", FormatAndConstantModule.culture_enUS).PadLeft(WidthColumn)
                        RowDataInfo = RowDataInfo & "    , ,  " & IoValBin & " , " & PercValBin & " , " & PercValBinWithRes
                    End If

                End If
                MyFile.WriteLine(RowDataInfo)
            Next

            MyFile.Close()

            ' The export dialog appears only when OnDemand is True. Otherwise the file is written
            ' silently.
            If OnDemand = True Then



                Dim MsgPopUp_ExportFileObj As New MsgPopUp_ExportFile()

                MsgPopUp_ExportFileObj.addFile(OpenFileName)

                MsgPopUp_ExportFileObj.ShowDialog()
                MsgPopUp_ExportFileObj.Dispose()

            End If
        Catch ex As Exception
            Dim MsgPopUpObj As New MsgPopUp("WARNING! Error on writing CDF file")
            MsgPopUpObj.ShowDialog()
            MsgPopUpObj.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Print 363 Interf Check file
    ''' </summary>
    ''' <param name="ResultsStatisticsObj"></param>
    ''' <param name="SimulationObj"></param>
    ''' <remarks></remarks>
    Public Sub Print363Statistics(ByVal ResultsStatisticsObj As ResultsStatisticsCls, ByVal SimulationObj As SimulationCls)

        ' Produces two files: one event row per transmission step with C/I below 20 dB, and one
        ' summary row per day with such steps. Each summary is also appended to
        ' ResultsStatisticsObj.Statistics363.
        Try
            If ResultsStatisticsObj.isCompleteTS Then
                Dim OpenFileName As String = ResultsStatisticsObj.OutputFolderPath & "\" & ResultsStatisticsObj.SetupName
                Dim EventFileName As String
                EventFileName = ResultsStatisticsObj.OutputFolderPath & "\" & ResultsStatisticsObj.SetupName
                EventFileName = EventFileName & ResultsStatisticsObj.OutputFileSuffix & "_363Events.txt"

                OpenFileName = OpenFileName & ResultsStatisticsObj.OutputFileSuffix & "_363Statistics.txt"

                Dim CIThresh, Esno_ioThresh, CaNIThresh, TimeTypVal, MarginTypVal, MaxMarginDay As Double

                ' Nothing is written when the VTVRContact of the first single-link statistics
                ' entry is 0 or less.
                If SimulationObj.SimulationResults.SingleLinkStatisticsList(0).VTVRContact > 0 Then
                    Using MyFile2 As New System.IO.StreamWriter(OpenFileName)
                    Using MyFile As New System.IO.StreamWriter(EventFileName)
                    Dim time As Single
                    Dim CItimeseries, Esno_ioTimeseries, CaNIimeseries As Double
                    Dim LinkDataRow As String = ""
                    Dim TimeCounter, LinkStatus As Integer

                    ' TimeList follows the status-2-or-more rule. CI363List is read at the same
                    ' position, so it must be at least as long as TimeList. The guard below only
                    ' compares with CIList.
                    Dim TimeList = getTransmissionTime(SimulationObj.SystemObj.VTVRLink.StatisticObj.LinkStatus, SimulationObj.SimulationStep)

                    Dim CurrentDay, InterfDay, TimeCounterDay, TimeStepCounterDay As Integer
                    CurrentDay = 1
                    TimeCounterDay = 0
                    TimeStepCounterDay = 0
                    Dim TotIntTime, TotVisTime, IntToVisTimePercentage, IntToTotTimePercentage, TimeTypVal_day, MarginTypVal_day, MaxMarginDay_day As Double
                    Dim SumTotIntTime, SumTotVisTime As Double
                    MaxMarginDay_day = 0

                    If TimeList.Count = ResultsStatisticsObj.CIList.Count Then

                        MyFile.WriteLine("    Day ,   Seconds ,   C/I [dB]")

                        MyFile2.WriteLine("    Day , Interference duration [s] , Percentage per day [%] , Percentage wrt CT per day [%] , Max criterion excess per day [dB]")

                        For TimeStepIndex = 0 To TimeList.Count - 1
                            time = TimeList(TimeStepIndex)
                            ' Days are 1-based from the simulation start. For example, time 90000
                            ' s gives Floor(1.04) + 1 = 2.
                            InterfDay = CInt(Math.Floor(time / 86400)) + 1

                            CItimeseries = ResultsStatisticsObj.CI363List(TimeStepIndex)

                            ' A summary is written only when the day changes and the closing day
                            ' had at least one step below 20 dB. Days without such steps produce
                            ' no row, and their counters are reset.
                            If InterfDay > CurrentDay Then
                                If TimeCounterDay > 0 Then
                                    ' Durations are step counts times the step length. For
                                    ' example, 12 low steps of 60 s give 720 s, which is
                                    ' 720/86400*100 = 0.833% of the day. With 100 transmission
                                    ' steps that day (6000 s), the ratio is 12.000%.
                                    TotIntTime = TimeCounterDay * SimulationObj.SimulationStep
                                    TotVisTime = TimeStepCounterDay * SimulationObj.SimulationStep
                                    IntToVisTimePercentage = TotIntTime / 86400 * 100
                                    IntToTotTimePercentage = TotIntTime / TotVisTime * 100
                                    TimeTypVal_day = TotIntTime / 86400 / ResultsStatisticsObj.VTVRContact
                                    MarginTypVal_day = TotIntTime / SimulationObj.NumberOfStep
                                    ' Array order is day, interference seconds, percent of day,
                                    ' percent of transmission time, and maximum margin. Readers of
                                    ' Statistics363 depend on this order.
                                    ResultsStatisticsObj.Statistics363.Add(New Double() {CurrentDay, TotIntTime, IntToVisTimePercentage, IntToTotTimePercentage, MaxMarginDay_day})
                                    TimeCounterDay = 0
                                    TimeStepCounterDay = 0
                                    MyFile2.WriteLine(CurrentDay.ToString("####0", FormatAndConstantModule.culture_enUS).PadLeft(7) _
                                                         & " , " & TotIntTime.ToString("####0     ", FormatAndConstantModule.culture_enUS).PadLeft(25) _
                                                         & " , " & IntToVisTimePercentage.ToString("##0.000       ", FormatAndConstantModule.culture_enUS).PadLeft(22) _
                                                         & " , " & IntToTotTimePercentage.ToString("##0.000         ", FormatAndConstantModule.culture_enUS).PadLeft(29) _
                                                         & " , " & MaxMarginDay_day.ToString("##0.00      ", FormatAndConstantModule.culture_enUS).PadLeft(28))


                                    ' Resetting to -999 lets the next day's first low step set the
                                    ' maximum from its own margin.
                                    MaxMarginDay_day = -999
                                Else
                                    TimeCounterDay = 0
                                    TimeStepCounterDay = 0
                                    MaxMarginDay_day = -999
                                End If
                                CurrentDay = InterfDay
                            End If
                            ' Counts every transmission step of the current day, low or not, as
                            ' the denominator for the transmission-time percentage.
                            TimeStepCounterDay = TimeStepCounterDay + 1
                            ' The margin is 20 minus C/I. For example, C/I 17.5 gives 2.5, and the
                            ' largest margin of the day is kept.
                            If CItimeseries < 20 Then
                                If 20 - CItimeseries > MaxMarginDay_day Then MaxMarginDay_day = 20 - CItimeseries
                                TimeCounterDay = TimeCounterDay + 1
                                ' An event row holds the day, the seconds within that day (time
                                ' Mod 86400) and the C/I value.
                                MyFile.WriteLine(InterfDay.ToString("######0", FormatAndConstantModule.culture_enUS).PadLeft(7) _
                                                 & " , " & (time Mod 86400).ToString("#######0", FormatAndConstantModule.culture_enUS).PadLeft(9) _
                                                 & " , " & CItimeseries.ToString("##0.00 ", FormatAndConstantModule.culture_enUS).PadLeft(10))
                            End If
                        Next
                        ' The loop writes a summary only on a day change, so the last day is
                        ' written here after the loop.
                        If TimeCounterDay > 0 Then
                            TotIntTime = TimeCounterDay * SimulationObj.SimulationStep
                            TotVisTime = TimeStepCounterDay * SimulationObj.SimulationStep
                            IntToVisTimePercentage = TotIntTime / 86400 * 100
                            IntToTotTimePercentage = TotIntTime / TotVisTime * 100

                            TimeTypVal_day = TimeCounterDay / ResultsStatisticsObj.VTVRContact
                            ResultsStatisticsObj.Statistics363.Add(New Double() {CurrentDay, TotIntTime, IntToVisTimePercentage, IntToTotTimePercentage, MaxMarginDay_day})
                            MyFile2.WriteLine(CurrentDay.ToString("####0", FormatAndConstantModule.culture_enUS).PadLeft(7) _
                                                 & " , " & TotIntTime.ToString("#####0     ", FormatAndConstantModule.culture_enUS).PadLeft(25) _
                                                 & " , " & IntToVisTimePercentage.ToString("##0.000       ", FormatAndConstantModule.culture_enUS).PadLeft(22) _
                                                 & " , " & IntToTotTimePercentage.ToString("##0.000         ", FormatAndConstantModule.culture_enUS).PadLeft(29) _
                                                 & " , " & MaxMarginDay_day.ToString("##0.00      ", FormatAndConstantModule.culture_enUS).PadLeft(28))

                        End If

                    End If

                    MyFile.Close()
                    MyFile2.Close()
                    End Using
                    End Using
                End If
            End If
        Catch ex As Exception
            Dim MsgPopUpObj As New MsgPopUp("WARNING! Error on writing 363 files")
            MsgPopUpObj.ShowDialog()
            MsgPopUpObj.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Writes the ".CDF" file: a line of criteria, an empty line, then one row per bin. The row
    ''' pairs follow PrintInterferenceCDF, but shares are fractions rather than percentages, with
    ''' eight decimals and a plain " , " between groups. Success shows no dialog.
    ''' </summary>
    Public Sub PrintStoredCDF(ByVal InterferenceCDF(,) As Double, ByVal BinNumber As Integer, ByVal BinSize As Single, ByVal ResultsStatisticsObj As ResultsStatisticsCls)
        Dim OpenFileName As String
        Dim MyFile As StreamWriter
        Dim LinkDataRow As String = ""
        Dim InterfIndex, TotInterf As Integer
        Dim NumberFormat As String = "#####0.00"
        Dim FileSuffix As String = ""
        Try

            FileSuffix = ResultsStatisticsObj.SetupName & ResultsStatisticsObj.OutputFileSuffix & ".CDF"
            OpenFileName = ResultsStatisticsObj.OutputFolderPath & "\" & FileSuffix

            MyFile = New StreamWriter(OpenFileName)
            ' Writes IoCrit followed by the first four Criterion entries, so Criterion needs at
            ' least four elements.
            LinkDataRow = ResultsStatisticsObj.IoCrit.ToString(NumberFormat, FormatAndConstantModule.culture_enUS) & " , " & ResultsStatisticsObj.Criterion(0).ToString(NumberFormat, FormatAndConstantModule.culture_enUS) & " , " & ResultsStatisticsObj.Criterion(1).ToString(NumberFormat, FormatAndConstantModule.culture_enUS) & " , " & ResultsStatisticsObj.Criterion(2).ToString(NumberFormat, FormatAndConstantModule.culture_enUS) & " , " & ResultsStatisticsObj.Criterion(3).ToString(NumberFormat, FormatAndConstantModule.culture_enUS)
            MyFile.WriteLine(LinkDataRow)
            Dim TotalNumberOfTimeStep As Integer
            TotalNumberOfTimeStep = InterferenceCDF.GetUpperBound(1)
            MyFile.WriteLine("")
            Dim BinIndex As Integer
            Dim IoValBin As String
            Dim PercValBin As String
            Dim PercValBinWithRes As String


            For BinIndex = 0 To BinNumber - 1
                IoValBin = InterferenceCDF(0, BinIndex).ToString("####0.00 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                ' A fraction, not a percentage. For example, a count of 250 with VTVRContact 1000
                ' gives "0.25000000".
                PercValBin = (InterferenceCDF(1, BinIndex) / ResultsStatisticsObj.VTVRContact).ToString("0.00000000 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                PercValBinWithRes = (InterferenceCDF(1, BinIndex) / ResultsStatisticsObj.NumberOfStep).ToString("0.00000000 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                LinkDataRow = IoValBin & " , " & PercValBin & " , " & PercValBinWithRes

                ' Groups are added under the same flag tests as in PrintInterferenceCDF, so the
                ' column order matches that file.
                If Not ResultsStatisticsObj.isOneWayVictim Then
                    IoValBin = InterferenceCDF(2, BinIndex).ToString("####0.00 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                    PercValBin = (InterferenceCDF(3, BinIndex) / ResultsStatisticsObj.VTVRContact).ToString("0.00000000 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                    PercValBinWithRes = (InterferenceCDF(3, BinIndex) / ResultsStatisticsObj.NumberOfStep).ToString("0.00000000 ", FormatAndConstantModule.culture_enUS).PadLeft(12)

                    LinkDataRow = LinkDataRow & " , " & IoValBin & " , " & PercValBin & " , " & PercValBinWithRes
                    If Not ResultsStatisticsObj.isIFICVictim Then

                        If Not ResultsStatisticsObj.isCarrierOnly Then
                            IoValBin = InterferenceCDF(4, BinIndex).ToString("####0.00 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                            PercValBin = (InterferenceCDF(5, BinIndex) / ResultsStatisticsObj.VTVRContact).ToString("0.00000000 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                            PercValBinWithRes = (InterferenceCDF(5, BinIndex) / ResultsStatisticsObj.NumberOfStep).ToString("0.00000000 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                            LinkDataRow = LinkDataRow & " , " & IoValBin & " , " & PercValBin & " , " & PercValBinWithRes

                            IoValBin = InterferenceCDF(6, BinIndex).ToString("####0.00 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                            PercValBin = (InterferenceCDF(7, BinIndex) / ResultsStatisticsObj.VTVRContact).ToString("0.00000000 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                            PercValBinWithRes = (InterferenceCDF(7, BinIndex) / ResultsStatisticsObj.NumberOfStep).ToString("0.00000000 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                            LinkDataRow = LinkDataRow & " , " & IoValBin & " , " & PercValBin & " , " & PercValBinWithRes
                        End If

                        IoValBin = InterferenceCDF(8, BinIndex).ToString("####0.00 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                        PercValBin = (InterferenceCDF(9, BinIndex) / ResultsStatisticsObj.VTVRContact).ToString("0.00000000 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                        PercValBinWithRes = (InterferenceCDF(9, BinIndex) / ResultsStatisticsObj.NumberOfStep).ToString("0.00000000 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                        LinkDataRow = LinkDataRow & " , " & IoValBin & " , " & PercValBin & " , " & PercValBinWithRes
                    End If

                End If
                MyFile.WriteLine(LinkDataRow)
            Next

            MyFile.Close()
        Catch ex As Exception
            Dim MsgPopUpObj As New MsgPopUp("WARNING! Error on writing .CDF files")
            MsgPopUpObj.ShowDialog()
            MsgPopUpObj.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the time of each step whose status is 2 or more, where time is index times step and
    ''' the first step is time 0. For example, statuses [1,2,2,0,3] with a step of 30 give
    ''' [30,60,120]. The product is computed in Single.
    ''' </summary>
    Private Function getTransmissionTime(LinkStatus As List(Of Byte), SimulationStep As Double) As List(Of Single)
        Dim TimeList As Single
        Dim TimeVal As New List(Of Single)
        For TimeStepIndex = 0 To LinkStatus.Count - 1
            TimeList = TimeStepIndex * CSng(SimulationStep)
            If LinkStatus(TimeStepIndex) >= 2 Then
                TimeVal.Add(TimeList)
            End If
        Next
        Return TimeVal
    End Function

    ''' <summary>
    ''' Same as getTransmissionTime with a threshold of 3. For example, statuses [1,2,2,0,3] with a
    ''' step of 30 give [120].
    ''' </summary>
    Private Function getInterferenceTime(LinkStatus As List(Of Byte), SimulationStep As Double) As List(Of Single)
        Dim TimeList As Single
        Dim TimeVal As New List(Of Single)
        For TimeStepIndex = 0 To LinkStatus.Count - 1
            TimeList = TimeStepIndex * CSng(SimulationStep)
            If LinkStatus(TimeStepIndex) >= 3 Then
                TimeVal.Add(TimeList)
            End If
        Next
        Return TimeVal
    End Function

    ''' <summary>
    ''' Each ITGainHistogram entry holds a gain value in position 0 and a count in position 1. For
    ''' example, counts 5 then 15 with NumberOfStep 100 and ITIRContact 40 give rows "5, 12.5, 5,
    ''' 12.5" and "15, 37.5, 20, 50".
    ''' </summary>
    Public Sub WriteITGainHistogram(ByVal ResultsStatisticObj As ResultsStatisticsCls)
        Try
            ' The IT number is InterfIndex as stored, without adding 1, unlike the ITVR PFD file
            ' below.
            Dim FileSuffix As String = ResultsStatisticObj.SetupName & "_IT" & ResultsStatisticObj.InterfIndex.ToString() & "_ITTXGain.txt"
            Dim ExportFile As New StreamWriter(ResultsStatisticObj.OutputFolderPath & "\" & FileSuffix)

            ExportFile.WriteLine("IT gain towards VR , Individual probability w.r.t overall time that gain equal to x-axis value, Individual probability w.r.t active transmission that gain equal to x-axis value, cumulative probability w.r.t overall time that gain below x-axis value , cumulative probability w.r.t the active transmission that gain below x-axis value")
            Dim ValInstant As Double = 0
            Dim PerTotTime As Double
            Dim PerTotTimeUp As Double
            Dim CumulativeTimeDown As Double
            Dim CumulativeTimeUp As Double
            Dim ITIRContact As Double = ResultsStatisticObj.ITIRContact
            Dim SimNum As Double = ResultsStatisticObj.NumberOfStep
            With ResultsStatisticObj.ITGainHistogram
                For i As Integer = 0 To .Count - 1
                    ' The running total accumulates in list order, so the cumulative columns are
                    ' meaningful only when entries are sorted by gain.
                    ValInstant = ValInstant + .Item(i)(1)

                    PerTotTime = .Item(i)(1) * 100 / SimNum
                    PerTotTimeUp = .Item(i)(1) * 100 / ITIRContact
                    CumulativeTimeDown = ValInstant * 100 / SimNum
                    CumulativeTimeUp = ValInstant * 100 / ITIRContact

                    ' ToString with only a culture prints full precision, not a fixed number of
                    ' decimals.
                    ExportFile.WriteLine(.Item(i)(0).ToString(FormatAndConstantModule.culture_enUS) & " , " & PerTotTime.ToString(FormatAndConstantModule.culture_enUS) & " , " & PerTotTimeUp.ToString(FormatAndConstantModule.culture_enUS) & " , " & CumulativeTimeDown.ToString(FormatAndConstantModule.culture_enUS) & " , " & CumulativeTimeUp.ToString(FormatAndConstantModule.culture_enUS))
                Next
            End With


            ExportFile.Close()
        Catch ex As Exception
            Dim MsgPopUpObj As New MsgPopUp("WARNING! Error on writing ITGain Histogram")
            MsgPopUpObj.ShowDialog()
            MsgPopUpObj.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' ElevationHistogram entries are angle and count. Percentages are taken against VTVRVisibility
    ''' and, cumulatively, against NumberOfStep.
    ''' </summary>
    Public Sub writeElevationHistogram(ByVal ResultsStatisticObj As ResultsStatisticsCls)

        Try
            Dim FileSuffix As String = ResultsStatisticObj.SetupName & "_IT" & ResultsStatisticObj.InterfIndex.ToString() & "_Elevation.txt"
            Dim ExportFile As New StreamWriter(ResultsStatisticObj.OutputFolderPath & "\" & FileSuffix)

            ExportFile.WriteLine("Elevation Angle,Probability of elevation angle below x angle based on visibility time, Cumulative probability of elevation angle below x angle based on visibility time,Cumulative probabilityof elevation angle below x angle based on total simulation time")
            Dim value As Double = 0
            Dim probability As Double
            Dim CumulativeDown As Double
            Dim CumulativeSim As Double
            Dim VisTime As Double = ResultsStatisticObj.VTVRVisibility
            Dim SimNum As Double = ResultsStatisticObj.NumberOfStep
            With ResultsStatisticObj.ElevationHistogram

                For i = 0 To .Count - 1
                    value += .Item(i)(1)
                    ' For example, a count of 10 with VTVRVisibility 200 and NumberOfStep 1000
                    ' gives 5, and if it is the first entry, cumulative values of 5 and 1.
                    probability = .Item(i)(1) * 100 / VisTime
                    CumulativeDown = value * 100 / VisTime
                    CumulativeSim = value * 100 / SimNum
                    ExportFile.WriteLine(.Item(i)(0).ToString(FormatAndConstantModule.culture_enUS) & " , " & probability.ToString(FormatAndConstantModule.culture_enUS) & " , " & CumulativeDown.ToString(FormatAndConstantModule.culture_enUS) & " , " & CumulativeSim.ToString(FormatAndConstantModule.culture_enUS))
                Next
            End With
            ExportFile.Close()
        Catch ex As Exception
            Dim MsgPopUpObj As New MsgPopUp("WARNING! Error on writing Elevation Histogram")
            MsgPopUpObj.ShowDialog()
            MsgPopUpObj.Dispose()
        End Try

    End Sub

    Public Sub writePFDvsElevationPlot(ByVal ResultsStatisticObj As ResultsStatisticsCls)

        Try
            ' The VTVR and ITVR flags are independent, so one call can write both text files and
            ' both PNG charts.
            If ResultsStatisticObj.PFDvsElevationPlotVTVRflag Then
                Dim FileSuffix As String = ResultsStatisticObj.SetupName & "_VTVR_PFDvsElevation.txt"
                Dim ExportFile As New StreamWriter(ResultsStatisticObj.OutputFolderPath & "\" & FileSuffix)

                ExportFile.WriteLine("Elevation Angle,Power Flux Density " & ResultsStatisticObj.PFDunitmeasure)
                With ResultsStatisticObj.PFDvsElevationPlotVTVR
                    For i As Integer = 0 To .Count - 1
                        ' Each line holds an elevation and its PFD with two decimals, from pairs
                        ' stored in PFDvsElevationPlotVTVR.
                        ExportFile.WriteLine(.Item(i)(0).ToString("###0.00", FormatAndConstantModule.culture_enUS) & " , " & .Item(i)(1).ToString("######0.00", FormatAndConstantModule.culture_enUS))
                    Next
                End With
                ExportFile.Close()

                Dim ChartPNGExportObj As New ChartPNG()
                ' The chart is drawn from the same ResultsStatistic object, with "VTVR" selecting
                ' which series to plot.
                ChartPNGExportObj.ExportPFDvsElevation(ResultsStatisticObj.OutputFolderPath & "\" & ResultsStatisticObj.SetupName & "_VTVR_PFDvsElevation.png", ResultsStatisticObj, "VTVR")
                ChartPNGExportObj.Dispose()

            End If
            If ResultsStatisticObj.PFDvsElevationPlotITVRflag Then
                ' The ITVR number is InterfIndex plus 1. For example, 0 gives
                ' "Run1_ITVR1_PFDvsElevation.txt".
                Dim FileSuffix As String = ResultsStatisticObj.SetupName & "_ITVR" & (ResultsStatisticObj.InterfIndex + 1).ToString() & "_PFDvsElevation.txt"
                Dim ExportFile As New StreamWriter(ResultsStatisticObj.OutputFolderPath & "\" & FileSuffix)

                ExportFile.WriteLine("Elevation Angle,Power Flux Density " & ResultsStatisticObj.PFDunitmeasure)
                With ResultsStatisticObj.PFDvsElevationPlotITVR
                    For i As Integer = 0 To .Count - 1
                        ExportFile.WriteLine(.Item(i)(0).ToString("###0.00", FormatAndConstantModule.culture_enUS) & " , " & .Item(i)(1).ToString("######0.00", FormatAndConstantModule.culture_enUS))
                    Next
                End With
                ExportFile.Close()

                Dim ChartPNGExportObj As New ChartPNG()
                ChartPNGExportObj.ExportPFDvsElevation(ResultsStatisticObj.OutputFolderPath & "\" & ResultsStatisticObj.SetupName & "_ITVR" & (ResultsStatisticObj.InterfIndex + 1).ToString() & "_PFDvsElevation.png", ResultsStatisticObj, "ITVR")
                ChartPNGExportObj.Dispose()
            End If

        Catch ex As Exception
            Dim MsgPopUpObj As New MsgPopUp("WARNING! Error on writing PFDvsElevation")
            MsgPopUpObj.ShowDialog()
            MsgPopUpObj.Dispose()
        End Try

    End Sub

    Public Sub writeEPFD(ByVal ResultsStatisticObj As ResultsStatisticsCls)
        ' A Nothing argument returns silently without a warning.
        If ResultsStatisticObj Is Nothing Then
        Else

            Try
                If ResultsStatisticObj.epfdflag Then
                    Dim FileSuffix As String = ResultsStatisticObj.SetupName & "_EPFD.txt"
                    ' Subset results are named by SubsetID. For example, setup "Run1" and subset 3
                    ' give "Run1_SUBSET3_EPFD.txt".
                    If ResultsStatisticObj.isSubset Then FileSuffix = ResultsStatisticObj.SetupName & "_SUBSET" & ResultsStatisticObj.SubsetID & "_EPFD.txt"
                    Dim ExportFile As New StreamWriter(ResultsStatisticObj.OutputFolderPath & "\" & FileSuffix)

                    ExportFile.WriteLine(" EPFD ")
                    With ResultsStatisticObj.epfdList
                        For i As Integer = 0 To .Count - 1
                            ' One EPFD value per line, with two decimals and no time column.
                            ExportFile.WriteLine(.Item(i).ToString("###0.00", FormatAndConstantModule.culture_enUS))
                        Next
                    End With
                    ExportFile.Close()
                End If

            Catch ex As Exception
                Dim MsgPopUpObj As New MsgPopUp("WARNING! Error on writing EPFD")
                MsgPopUpObj.ShowDialog()
                MsgPopUpObj.Dispose()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' epfdCDF row 0 holds bin values and row 1 counts. Each row gives the value and its percentage
    ''' of VTVRContact only. A PNG chart of the same array is then exported.
    ''' </summary>
    Public Sub PrintepfdCDF(ByVal epfdCDF(,) As Double, ByVal BinNumber As Integer, ByVal binSize As Single, ByVal ReferenceBW As Double, ByVal ResultsStatisticsObj As ResultsStatisticsCls)
        Try
            Dim FileSuffix As String = ResultsStatisticsObj.SetupName & "_EPFD_CDF.txt"
            If ResultsStatisticsObj.isSubset Then FileSuffix = ResultsStatisticsObj.SetupName & "_SUBSET" & ResultsStatisticsObj.SubsetID & "_EPFD_CDF.txt"
            Dim RowDataInfo, RowHead As String
            Dim BinIndex As Integer
            Dim OpenFileName As String = ResultsStatisticsObj.OutputFolderPath & "\" & FileSuffix

            Dim MyFile As New StreamWriter(OpenFileName)

            ' The unit label comes from epfdUnitMeasure and is padded to 15 characters, the width
            ' of the value column below.
            RowHead = ResultsStatisticsObj.epfdUnitMeasure.PadLeft(15) & " ,   P% wrt CT "
            MyFile.WriteLine("       EPFD                     ")
            MyFile.WriteLine(RowHead)
            MyFile.WriteLine("")
            Dim IoValBin, PercValBin As String
            For BinIndex = 0 To BinNumber - 1
                IoValBin = epfdCDF(0, BinIndex).ToString("####0.00 ", FormatAndConstantModule.culture_enUS).PadLeft(15)
                ' For example, a count of 40 with VTVRContact 800 gives "5.000000".
                PercValBin = (epfdCDF(1, BinIndex) / ResultsStatisticsObj.VTVRContact * 100).ToString("0.000000 ", FormatAndConstantModule.culture_enUS).PadLeft(12)
                RowDataInfo = IoValBin & " , " & PercValBin
                MyFile.WriteLine(RowDataInfo)
            Next

            MyFile.Close()

            ' The chart name follows the same subset rule as the text file, with ".png" in place
            ' of ".txt".
            FileSuffix = ResultsStatisticsObj.SetupName & "_EPFD_CDF.png"
            If ResultsStatisticsObj.isSubset Then FileSuffix = ResultsStatisticsObj.SetupName & "_SUBSET" & ResultsStatisticsObj.SubsetID & "_EPFD_CDF.png"
            Dim ChartPNGExportObj As New ChartPNG()
            ChartPNGExportObj.ExportEpfdCDF(ResultsStatisticsObj.OutputFolderPath & "\" & FileSuffix, ResultsStatisticsObj, epfdCDF)
            ChartPNGExportObj.Dispose()

        Catch ex As Exception
            Dim MsgPopUpObj As New MsgPopUp("WARNING! Error on writing CDF file")
            MsgPopUpObj.ShowDialog()
            MsgPopUpObj.Dispose()
        End Try
    End Sub

End Module
