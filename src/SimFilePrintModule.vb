''' <summary>
''' Formats simulation inputs and results as fixed-width plain text lines for the assessment report.
''' </summary>
Module SimFilePrintModule


    ''' <summary>
    ''' Builds the whole assessment as a list of text lines, then writes them to the rich edit
    ''' control and saves it. Order: header, victim TX, victim RX, each interferer TX then RX, the
    ''' objective criterion, then visibility and criterion statistics.
    ''' </summary>
    Public Sub PrintAssessment(ByRef SimulationObj As SimulationCls)

        ' The victim transmitter and receiver are read once here and passed to both victim
        ' helpers. GetTransmAndVisibStats reads them again from the same link by itself, so both
        ' places see the same objects.
        Dim VT As TransmitterCls = SimulationObj.SystemObj.VTVRLink.Transmitter
        Dim VR As ReceiverCls = SimulationObj.SystemObj.VTVRLink.Receiver
        ' IT and IR are reassigned on each pass of the interferer loop below, so after the loop
        ' they still point at the last interferer's link ends.
        Dim IT As TransmitterCls
        Dim IR As ReceiverCls

        ' Every report line is collected in this list first. Nothing reaches the rich edit control
        ' until the whole list is built, so an exception thrown by any builder call above the Try
        ' below goes to the caller and leaves the control unchanged.
        Dim SimFile As New List(Of String)

        ' The title and the dash rule form a fixed banner. The remaining header lines pair a label
        ' with a value and are not padded to a common width.
        SimFile.Add("                        INTERFERENCE ASSESSMENT SUMMARY                    ")
        SimFile.Add("---------------------------------------------------------------------------")
        ' SetupName is printed as stored and is reused later as the base of the saved file name.
        SimFile.Add("Set-Up File: " & SimulationObj.SetupName)
        ' Without a culture argument, the "/" and ":" in these date and time formats take the
        ' machine's date and time separators. Numbers use culture_enUS so their decimal point is
        ' always a period.
        SimFile.Add("Date:        " & Now.ToString("dd/MM/yyyy - HH:mm:ss") & "         1.92")
        ' Only the date part of EpochDate and only the time part of EpochTime are printed, joined
        ' with a space.
        SimFile.Add("Simulation Starting Epoch:      " & SimulationObj.EpochDate.Date.ToString("dd/MM/yyyy") & " " & SimulationObj.EpochTime.ToString("HH:mm:ss"))
        ' The unit words are literal text inside the custom numeric formats. Example: a
        ' SimulationDuration of 1.5 prints "1.500 days" and a SimulationStep of 30 prints "30.00
        ' s".
        SimFile.Add("Simulation Time: " & SimulationObj.SimulationDuration.ToString("#######0.000 days", culture_enUS) & "         Time Step: " & SimulationObj.SimulationStep.ToString("##0.00 s", culture_enUS))
        ' NumberOfStep is printed with its default ToString. The same count is the divisor for
        ' every share of simulation time in the statistics sections, so a zero here makes those
        ' shares divide by zero.
        SimFile.Add("Number of simulation steps:     " & SimulationObj.NumberOfStep.ToString)
        ' ElapsedTime is printed in seconds with two decimals. Example: 12.3 prints "12.30 s".
        SimFile.Add("Overall simulation duration:    " & SimulationObj.ElapsedTime.ToString("####0.00 s", culture_enUS))
        SimFile.Add("")


        ' The "TX" argument picks the transmitter branch in both victim helpers. Any string other
        ' than "TX" or "RX" makes them write nothing.
        GetDynamicsVICTIM(VT, VR, SimFile, "TX")

        ' For a transmitter the info block adds power, frequency and attenuation, then the antenna
        ' and modulation blocks when those objects are set.
        GetInfoVICTIM(VT, VR, SimFile, "TX")

        SimFile.Add("")

        ' The receiver side of the victim is written after a blank separator, dynamics first and
        ' then parameters.
        GetDynamicsVICTIM(VT, VR, SimFile, "RX")

        ' The receiver info helper also reads VT, because the carrier squaring loss and data loop
        ' lines depend on the victim transmitter's modulation scheme.
        GetInfoVICTIM(VT, VR, SimFile, "RX")

        SimFile.Add("")

        ' Interferers are numbered from 1 in the report, and ITIRLink is indexed from 0.
        For i As Integer = 0 To SimulationObj.SystemObj.NumberofInterferer - 1


            ' ITIRLink must hold at least NumberofInterferer entries, since each index from 0 to
            ' that count minus one is read here.
            IT = SimulationObj.SystemObj.ITIRLink(i).Transmitter
            IR = SimulationObj.SystemObj.ITIRLink(i).Receiver


            SimFile.Add("")
            ' The display number i + 1 appears in the "INTERFERING TRANSMITTER-n" header.
            ' Interferer player types such as MOBILE write no header, so the number does not show
            ' for them.
            GetDynamicsINTERFERER(IT, IR, SimFile, i + 1, "TX")

            ' The transmitter parameters go right after the interfering transmitter's dynamics and
            ' before its receiver block.
            GetInfoINTERFERER(IT, SimFile)
            ' This blank line separates the interferer's transmitter block from its receiver
            ' block, matching the victim layout.
            SimFile.Add("")

            ' Interfering receivers get only a dynamics block. No parameter, matched filter or
            ' antenna lines are written for them.
            GetDynamicsINTERFERER(IT, IR, SimFile, i + 1, "RX")

        Next

        ' With no interferers the loop body never runs, and the report goes straight from the
        ' victim receiver block to the objective criterion.
        SimFile.Add("")

        ' The objective criterion is IoCrit plus ReferenceBW minus 30. Example: IoCrit -200 and
        ' ReferenceBW 60 give -170.00. AddCriterionStats repeats the same sum, so both places show
        ' the same figure.
        Dim IoTot As Double = SimulationObj.SystemObj.IoCrit + SimulationObj.SystemObj.ReferenceBW - 30

        ' The unit label is derived from the same ReferenceBW used in the sum.
        SimFile.Add(" Objective Criterion:            " & IoTot.ToString("###0.00", culture_enUS) & " " & getIoRefBWUnitMeasure(SimulationObj.SystemObj.ReferenceBW))

        ' With no criteria in the list, the per-criterion density and probability block is left
        ' out.
        If SimulationObj.SimulationResults.IoCriterionList.Count > 0 Then


            ' A blank line separates the objective criterion from the first numbered criterion.
            SimFile.Add("")
            Dim criterion As String
            Dim InterfDensity As Double
            Dim ExceedProb As Double


            ' criterion is overwritten on each pass, so this empty start value is printed only if
            ' the loop never runs, which the Count check above rules out.
            criterion = ""

            For j As Integer = 0 To SimulationObj.SimulationResults.IoCriterionList.Count - 1

                ' Each IoCriterionList entry is indexed by position. Index 0 is the text label
                ' shown after "Criterion n :".
                criterion = SimulationObj.SimulationResults.IoCriterionList.Item(j)(0)
                ' Column 1 holds the interference density as text and is turned into a Double by
                ' getDBLfromTEXT before it is formatted.
                InterfDensity = getDBLfromTEXT(SimulationObj.SimulationResults.IoCriterionList.Item(j)(1))
                ' Column 2 is the probability as text. It is printed later with an escaped percent
                ' sign, so it is not scaled. Example: 0.5 prints "0.5 %".
                ExceedProb = getDBLfromTEXT(SimulationObj.SimulationResults.IoCriterionList.Item(j)(2))

                ' Criteria are numbered from 1 in the report while the list is indexed from 0.
                SimFile.Add(" Criterion " & (j + 1).ToString() & " : " & criterion)
                ' The unit label becomes part of a custom numeric format string. Characters such
                ' as 0, #, %, comma or period in it would be read as format specifiers.
                SimFile.Add(" Interference Density: " & InterfDensity.ToString("###0.00 " & getIoRefBWUnitMeasure(SimulationObj.SystemObj.ReferenceBW), culture_enUS) &
                            "         Probability: " & ExceedProb.ToString("##0.0##### \%", culture_enUS))

                ' Each criterion is followed by a blank line, so the last one leaves a blank
                ' before the one added after the If.
                SimFile.Add("")
            Next

        End If


        ' This blank line is added whether or not the criteria block was printed.
        SimFile.Add("")

        ' The visibility, contact and criterion statistics for the victim, each interferer, the
        ' aggregate and each subset are appended after the objective criteria.
        GetTransmAndVisibStats(SimulationObj, SimFile)


        ' Any exception while appending or saving is shown in a popup with its full text and is
        ' not rethrown. The caller gets no sign that the file was not written.
        Try

            ' BeginUpdate and EndUpdate bracket the appends so the control batches the changes
            ' instead of refreshing after every appended string.
            SimulationObj.SimFileRTF.RichEditControl1.Document.BeginUpdate()
            For i As Integer = 0 To SimFile.Count - 1
                ' Lines are appended after whatever the control already holds, each ending with CR
                ' LF.
                SimulationObj.SimFileRTF.RichEditControl1.Document.AppendText(SimFile(i) & vbCrLf)
            Next
            ' EndUpdate must come before SaveDocument so the saved document holds every appended
            ' string.
            SimulationObj.SimFileRTF.RichEditControl1.Document.EndUpdate()

            ' The file is given a .SIM extension but is saved in RTF format. The name comes from
            ' the output folder and the set-up name.
            SimulationObj.SimFileRTF.RichEditControl1.SaveDocument(SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & ".SIM", DevExpress.XtraRichEdit.DocumentFormat.Rtf)
        Catch ex As Exception

            ' The popup text is a fixed heading, two blank lines, then ex.ToString, which includes
            ' the exception type, message and stack trace.
            Dim MsgPopUpWin As New MsgPopUp("ERROR ON WRITING SIM FILE" & vbCrLf & vbCrLf & ex.ToString)
            ' ShowDialog is modal, so PrintAssessment returns only after the user closes the
            ' popup, and the window is then disposed.
            MsgPopUpWin.ShowDialog()
            MsgPopUpWin.Dispose()

        End Try


    End Sub

    ''' <summary>
    ''' Writes the location or orbit block for the victim transmitter (TXorRX = "TX") or receiver
    ''' ("RX"). A player type not listed here writes nothing.
    ''' </summary>
    Private Sub GetDynamicsVICTIM(ByVal VT As TransmitterCls, ByVal VR As ReceiverCls, ByRef SimFile As List(Of String), ByVal TXorRX As String)

        ' The transmitter branch reads only VT. VR is accepted but not used here.
        If TXorRX = "TX" Then

            ' PlayerType is matched against exact literal strings. A type missing from these cases
            ' writes no header and no data lines.
            Select Case VT.PlayerType


                Case "SAT"

                    ' PlayerID is trimmed before printing, so it must not be Nothing.
                    SimFile.Add("VICTIM TRANSMITTER | Satellite | " & VT.PlayerID.Trim)
                    ' PadRight(20) pads the formatted value to at least 20 characters with
                    ' trailing spaces. Longer values are not cut.
                    SimFile.Add("   Semimajor axis                   =   " & VT.DynamicsObj.SemiMajorAxis.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    ' Eccentricity has no unit and prints with seven decimals and a leading zero.
                    ' Example: 0.001 prints "0.0010000".
                    SimFile.Add("   Eccentricity                     =   " & VT.DynamicsObj.Eccentricity.ToString("0.0000000", culture_enUS).PadRight(20))
                    ' Apogee and perigee use the same kilometre format as the semimajor axis.
                    SimFile.Add("   Apogee                           =   " & VT.DynamicsObj.Apogee.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Perigee                          =   " & VT.DynamicsObj.Perigee.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    ' Revolution time is stored in seconds and printed in minutes. Example: 5400 s
                    ' prints as 90.000 min.
                    SimFile.Add("   Revolution time                  =   " & (VT.DynamicsObj.RevolutionTimeSeconds / 60).ToString("####0.000 min", culture_enUS).PadRight(20))
                    ' Inclination and the other orbit angles print with five decimals in degrees.
                    ' Example: 98.7 prints "98.70000 deg".
                    SimFile.Add("   Inclination angle                =   " & VT.DynamicsObj.Inclination.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Right ascension angle            =   " & VT.DynamicsObj.RightAscension.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Argument of perigee              =   " & VT.DynamicsObj.PerigeeArgument.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Mean anomaly                     =   " & VT.DynamicsObj.MeanAnomaly.ToString("##0.00000 deg", culture_enUS).PadRight(20))

                    ' MLTAN is printed only for sun-synchronous orbits.
                    If VT.DynamicsObj.isSSO Then SimFile.Add("   SSO MLTAN                        =   " & VT.DynamicsObj.MLTAN.ToString("HH:mm:ss").PadRight(20))
                    ' The time format itself carries the " - " separator, so date and time are
                    ' joined without an extra literal. The pair is padded to 40 columns instead of
                    ' 20 because it is longer.
                    SimFile.Add("   Satellite epoch                  =   " & (VT.DynamicsObj.EpochDate.ToString("dd/MM/yyyy") & VT.DynamicsObj.EpochTime.ToString(" - HH:mm:ss")).PadRight(40))

                ' Earth station positions come from fields on the transmitter itself, not from
                ' DynamicsObj, so DynamicsObj is not needed for this type.
                Case "ES"

                    SimFile.Add("VICTIM TRANSMITTER | Earth Station | " & VT.PlayerID.Trim)
                    SimFile.Add("   Location Longitude               =   " & VT.Longitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Location Latitude                =   " & VT.Latitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    ' Altitude is printed in kilometres with four decimals. Example: 0.25 prints
                    ' "0.2500 km".
                    SimFile.Add("   Location Altitude                =   " & VT.Altitude.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    ' Minimum elevation is the last line of the Earth station block. It is printed
                    ' for Earth stations but not for GSO satellites.
                    SimFile.Add("   Minimum Elevation                =   " & VT.MinimumElevation.ToString("##0.00000 deg", culture_enUS).PadRight(20))

                ' A GSO satellite is described by longitude, latitude and altitude fields only,
                ' with no orbital elements.
                Case "GSO"

                    SimFile.Add("VICTIM TRANSMITTER | GSO Satellite | " & VT.PlayerID.Trim)
                    SimFile.Add("   GSO Longitude               =   " & VT.Longitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   GSO Latitude                =   " & VT.Latitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   GSO Altitude                =   " & VT.Altitude.ToString("######0.0000 km", culture_enUS).PadRight(20))

                ' For an external spacecraft only the data file name and epoch are printed. The
                ' file name is not padded.
                Case "EXT"

                    SimFile.Add("VICTIM TRANSMITTER | External Spacecraft | " & VT.PlayerID.Trim)
                    SimFile.Add("   Data File                        =   " & VT.DynamicsObj.ExternalFileName)
                    ' Here the separator " - " is added as a literal between separately formatted
                    ' date and time.
                    SimFile.Add("   Satellite Epoch                  =   " & VT.DynamicsObj.EpochDate.ToString("dd/MM/yyyy") & " - " & VT.DynamicsObj.EpochTime.ToString("HH:mm:ss"))


            End Select


        ElseIf TXorRX = "RX" Then


            ' The receiver branch reads only VR. Receivers accept more player types than
            ' transmitters.
            Select Case VR.PlayerType

                ' Satellites and passive sensors share the orbital block. Only the header line
                ' differs by type.
                Case "SAT", "PS"

                    ' Both If tests run, but the Case above lets only one of them match, so
                    ' exactly one header line is written.
                    If VR.PlayerType = "SAT" Then SimFile.Add("VICTIM RECEIVER | Satellite | " & VR.PlayerID.Trim)
                    If VR.PlayerType = "PS" Then SimFile.Add("VICTIM RECEIVER | Passive Sensor | " & VR.PlayerID.Trim)
                    SimFile.Add("   Semimajor axis                   =   " & VR.DynamicsObj.SemiMajorAxis.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Eccentricity                     =   " & VR.DynamicsObj.Eccentricity.ToString("0.0000000", culture_enUS).PadRight(20))
                    SimFile.Add("   Apogee                           =   " & VR.DynamicsObj.Apogee.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Perigee                          =   " & VR.DynamicsObj.Perigee.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Revolution time                  =   " & (VR.DynamicsObj.RevolutionTimeSeconds / 60).ToString("####0.000 min", culture_enUS).PadRight(20))
                    SimFile.Add("   Inclination angle                =   " & VR.DynamicsObj.Inclination.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Right ascension angle            =   " & VR.DynamicsObj.RightAscension.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Argument of perigee              =   " & VR.DynamicsObj.PerigeeArgument.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Mean anomaly                     =   " & VR.DynamicsObj.MeanAnomaly.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    If VR.DynamicsObj.isSSO Then SimFile.Add("   SSO MLTAN                        =   " & VR.DynamicsObj.MLTAN.ToString("HH:mm:ss").PadRight(20))
                    ' The receiver epoch line is not padded, unlike the transmitter's, so it ends
                    ' right after the time.
                    SimFile.Add("   Satellite epoch                  =   " & VR.DynamicsObj.EpochDate.ToString("dd/MM/yyyy") & " - " & VR.DynamicsObj.EpochTime.ToString("HH:mm:ss"))

                ' The GSO receiver block matches the GSO transmitter block apart from the header
                ' word RECEIVER.
                Case "GSO"

                    SimFile.Add("VICTIM RECEIVER | GSO Satellite | " & VR.PlayerID.Trim)
                    SimFile.Add("   GSO Longitude               =   " & VR.Longitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   GSO Latitude                =   " & VR.Latitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   GSO Altitude                =   " & VR.Altitude.ToString("######0.0000 km", culture_enUS).PadRight(20))

                ' Earth stations, fixed service stations and radars share the site block.
                Case "ES", "FSS", "RADAR"

                    ' Exactly one of these three header tests matches the player type that entered
                    ' this Case.
                    If VR.PlayerType = "ES" Then SimFile.Add("VICTIM RECEIVER | Earth Station | " & VR.PlayerID.Trim)
                    If VR.PlayerType = "FSS" Then SimFile.Add("VICTIM RECEIVER | Fixed Service Station | " & VR.PlayerID.Trim)
                    If VR.PlayerType = "RADAR" Then SimFile.Add("VICTIM RECEIVER | RADAR | " & VR.PlayerID.Trim)
                    ' The site block prints longitude, latitude, altitude and minimum elevation,
                    ' as for the Earth station transmitter.
                    SimFile.Add("   Location Longitude               =   " & VR.Longitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Location Latitude                =   " & VR.Latitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Location Altitude                =   " & VR.Altitude.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Minimum Elevation                =   " & VR.MinimumElevation.ToString("##0.00000 deg", culture_enUS).PadRight(20))

                ' External receivers print the same two lines as external transmitters.
                Case "EXT"

                    SimFile.Add("VICTIM RECEIVER | External Spacecraft | " & VR.PlayerID.Trim)
                    SimFile.Add("   Data File                        =   " & VR.DynamicsObj.ExternalFileName)
                    SimFile.Add("   Satellite epoch                  =   " & VR.DynamicsObj.EpochDate.ToString("dd/MM/yyyy") & " - " & VR.DynamicsObj.EpochTime.ToString("HH:mm:ss"))


            End Select

        End If

    End Sub

    ''' <summary>
    ''' Writes receiver or transmitter parameters for the victim. For receivers it always ends with
    ''' the matched filter lines and the antenna. For transmitters it ends with the antenna and
    ''' modulation when those objects are set.
    ''' </summary>
    Private Sub GetInfoVICTIM(ByVal VT As TransmitterCls, ByVal VR As ReceiverCls, ByRef SimFile As List(Of String), ByVal TXorRX As String)


        ' The receiver branch always ends with the matched filter lines and the antenna, whichever
        ' player type was matched, including types with no Case.
        If TXorRX = "RX" Then

            ' The receiver types here do not all match the dynamics helper. "AIRPLANE" has a
            ' parameter case but no dynamics case, and "AIRBORNE" has neither, so it gets only the
            ' matched filter and antenna lines.
            Select Case VR.PlayerType

                ' This group prints noise temperature, feeder loss, bandwidth lines that depend on
                ' IFIC and modulation, the carrier loop lines, and a squaring loss for PSK
                ' schemes.
                Case "SAT", "EXT", "ES", "AIRPLANE", "GSO"

                    ' Noise temperature is printed in kelvin with two decimals. Example: 290
                    ' prints "290.00 K".
                    SimFile.Add("   Noise Temperature                =   " & VR.NoiseTemp.ToString("###0.00 K", culture_enUS).PadRight(20))
                    ' Feeder loss is printed as stored, in dB.
                    SimFile.Add("   RX feeder losses                 =   " & VR.FeederLoss.ToString("##0.00 dB", culture_enUS).PadRight(20))


                    ' IFIC receivers print a single bandwidth line instead of the data loop pair.
                    If VR.IFICflag Then

                        ' The printed bandwidth is twice BWDataLoop, converted to kHz. Example: a
                        ' BWDataLoop of 50000 prints 100.00 kHz.
                        SimFile.Add("   IFIC receiver bandwidth          =   " & (2 * VR.BWDataLoop / 1000).ToString("#######0.00 kHz", culture_enUS).PadRight(20))
                        ' Exit Select leaves the receiver-type Select, so IFIC receivers skip the
                        ' carrier loop and squaring loss lines. Execution goes straight on to the
                        ' matched filter and antenna lines below.
                        Exit Select

                    Else

                        ' This reads the victim transmitter's modulation, so VT.ModulationObj must
                        ' be set even when only the receiver is being written. Carrier-only links
                        ' have no data loop lines.
                        If VT.ModulationObj.ModulationScheme <> "Carrier Only" Then
                            ' The data bandwidth uses the same doubling as the IFIC line. Example:
                            ' a BWDataLoop of 25000 prints "50.00 kHz".
                            SimFile.Add("   RF data bandwidth                =   " & (2 * VR.BWDataLoop / 1000).ToString("#######0.00 kHz", culture_enUS).PadRight(20))
                            ' The data loop degradation is printed together with the data
                            ' bandwidth and shares its modulation condition.
                            SimFile.Add("   Data loop degradation            =   " & VR.TechDegDataLoop.ToString("##0.00 dB", culture_enUS).PadRight(20))
                        End If

                    End If


                    ' The carrier loop bandwidth is BWCarrierLoop divided by 1000, without
                    ' doubling. Example: 2000 prints "2.00 kHz".
                    SimFile.Add("   Carrier loop bandwidth           =   " & (VR.BWCarrierLoop / 1000).ToString("#######0.00 kHz", culture_enUS).PadRight(20))
                    ' Non-IFIC receivers in this group always get the two carrier loop lines,
                    ' including carrier-only links.
                    SimFile.Add("   Carrier loop degradation         =   " & (VR.TechDegCarrierLoop).ToString("##0.00 dB", culture_enUS).PadRight(20))

                    ' The squaring loss is the negated carrier level. It is printed only for
                    ' scheme names that match one of these strings exactly.
                    If (VT.ModulationObj.ModulationScheme = "BPSK") Then SimFile.Add("   Carrier Squaring Loss            =   " & (-VT.ModulationObj.CarrierLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))
                    ' These four tests are separate, so a scheme name matching none of them writes
                    ' no squaring loss line.
                    If (VT.ModulationObj.ModulationScheme = "QPSK") Then SimFile.Add("   Carrier Squaring Loss            =   " & (-VT.ModulationObj.CarrierLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))
                    If (VT.ModulationObj.ModulationScheme = "8PSK") Then SimFile.Add("   Carrier Squaring Loss            =   " & (-VT.ModulationObj.CarrierLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))
                    If (VT.ModulationObj.ModulationScheme = "16PSK") Then SimFile.Add("   Carrier Squaring Loss            =   " & (-VT.ModulationObj.CarrierLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))

                ' Passive sensors print frequency, bandwidth and degradation, then scan lines
                ' chosen by SensorMode. Noise temperature and feeder loss are not printed for
                ' them.
                Case "PS"

                    ' CenterFrequency is printed as stored with six decimals and a GHz label, with
                    ' no unit conversion.
                    SimFile.Add("   Sensor frequency                 =   " & VR.CenterFrequency.ToString("##0.000000 GHz", culture_enUS).PadRight(20))
                    ' The sensor bandwidth uses the same 2 * BWDataLoop / 1000 conversion as the
                    ' other receiver bandwidths.
                    SimFile.Add("   Sensor bandwidth                 =   " & (2 * VR.BWDataLoop / 1000).ToString("#######0.00 kHz", culture_enUS).PadRight(20))
                    SimFile.Add("   Technological degradation        =   " & VR.TechDegDataLoop.ToString("##0.00 dB", culture_enUS).PadRight(20))

                    ' A sensor mode not listed here adds no scan lines.
                    Select Case VR.SensorMode

                        ' The linear scan block prints tilt, rotation speed and the scan range as
                        ' start and stop angles joined by " - ".
                        Case "LINEAR"

                            SimFile.Add("   Sensor tilt angle                 =   " & VR.TiltAngle.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                            SimFile.Add("   Sensor rotation speed             =   " & VR.RotationSpeed.ToString("##0.000 deg/s", culture_enUS).PadRight(20))
                            SimFile.Add("   Sensor scan range                 =   " & (VR.ScanStartAngle.ToString("##0.00000 deg", culture_enUS) & " - " & VR.ScanStopAngle.ToString("##0.00000 deg", culture_enUS)).PadRight(20))

                        ' The circular mode adds OpeningAngle, labelled as the rotation angle, to
                        ' the linear lines.
                        Case "CIRCULAR"

                            SimFile.Add("   Sensor tilt angle                 =   " & VR.TiltAngle.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                            SimFile.Add("   Sensor rotation angle             =   " & VR.OpeningAngle.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                            SimFile.Add("   Sensor rotation speed             =   " & VR.RotationSpeed.ToString("##0.000 deg/s", culture_enUS).PadRight(20))
                            SimFile.Add("   Sensor scan range                 =   " & (VR.ScanStartAngle.ToString("##0.00000 deg", culture_enUS) & " - " & VR.ScanStopAngle.ToString("##0.00000 deg", culture_enUS)).PadRight(20))

                        ' Push broom prints tilt and OpeningAngle, here labelled as the side
                        ' angle, with no speed or scan range.
                        Case "PUSH BROOM"

                            SimFile.Add("   Sensor tilt angle                 =   " & VR.TiltAngle.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                            SimFile.Add("   Sensor side angle                 =   " & VR.OpeningAngle.ToString("##0.00000 deg", culture_enUS).PadRight(20))

                    End Select

                ' FSS and radar victims print their frequency, noise, feeder loss, bandwidth and
                ' degradation, with no carrier loop lines.
                Case "FSS", "RADAR"

                    SimFile.Add("   Receiver frequency               =   " & VR.CenterFrequency.ToString("##0.000000 GHz", culture_enUS).PadRight(20))
                    SimFile.Add("   Noise Temperature                =   " & VR.NoiseTemp.ToString("###0.00 K", culture_enUS).PadRight(20))
                    SimFile.Add("   RX feeder losses                 =   " & VR.FeederLoss.ToString("##0.00 dB", culture_enUS).PadRight(20))
                    ' The receiver bandwidth applies the same doubling. Example: 100000 prints
                    ' "200.00 kHz".
                    SimFile.Add("   Receiver Bandwidth               =   " & (2 * VR.BWDataLoop / 1000).ToString("#######0.00 kHz", culture_enUS).PadRight(20))

                    ' TechDegDataLoop is reused as the technological degradation for these types.
                    SimFile.Add("   Technological degradation        =   " & VR.TechDegDataLoop.ToString("##0.00 dB", culture_enUS).PadRight(20))


            End Select

            ' A matched filter type other than the two listed writes no type line.
            If VR.MatchedFilter = True Then

                ' MatchedFilterType is compared with exact lowercase strings.
                If VR.MatchedFilterType = "sinxoverx" Then
                    SimFile.Add("   Matched Filter type             =   sin(X) over x")
                End If

                If VR.MatchedFilterType = "sinxoverxsquared" Then
                    SimFile.Add("   Matched Filter type      =   sin2(X) over x2")
                End If

            Else

                ' This line is written whenever MatchedFilter is False, whatever the filter type
                ' holds.
                SimFile.Add("   NO MATCHED FILTER")

            End If

            ' The receiver antenna is used without a Nothing check, so every victim receiver needs
            ' an AntennaObj.
            GetAntennaInfo(VR.AntennaObj, SimFile)

        ElseIf TXorRX = "TX" Then


            ' For transmitters only SAT, EXT, ES and GSO write parameters. Any other type writes
            ' nothing, not even the antenna.
            Select Case VT.PlayerType

                Case "SAT", "EXT", "ES", "GSO"

                    ' IFIC transmitters have no RF power line.
                    If VT.IFICflag = False Then SimFile.Add("   RF Power level                   =   " & VT.TXPower.ToString("##0.000 dBW", culture_enUS).PadRight(20))

                    ' '' not applied for ES
                    If (VT.PlayerType <> "ES") Then
                        ' A minimum range of zero or less prints NONE.
                        If VT.MinimumRange > 0 Then
                            ' The minimum range is printed in kilometres with four decimals.
                            ' Example: 500 prints "500.0000 km".
                            SimFile.Add("   Minimum range for RF power ON    =   " & VT.MinimumRange.ToString("######0.0000 km", culture_enUS).PadRight(20))
                        Else
                            ' Earth station transmitters skip both minimum range lines because of
                            ' the test above.
                            SimFile.Add("   Minimum range for RF power ON    =    NONE")
                        End If
                    End If



                    ' Feeder loss, frequency and attenuation are printed for every transmitter
                    ' type in this group, IFIC or not.
                    SimFile.Add("   Feeder loss                      =   " & VT.FeederLoss.ToString("##0.00 dB", culture_enUS).PadRight(20))
                    ' Frequency is printed as stored with six decimals and a GHz label.
                    SimFile.Add("   Transmitter frequency            =   " & VT.Frequency.ToString("##0.000000 GHz", culture_enUS).PadRight(20))
                    ' EnvAttenuation is printed as the additional attenuation in dB.
                    SimFile.Add("   Additional attenuation           =   " & VT.EnvAttenuation.ToString("##0.00 dB", culture_enUS).PadRight(20))

                    ' The antenna and modulation blocks are written only when their objects exist.
                    If Not VT.AntennaObj Is Nothing Then GetAntennaInfo(VT.AntennaObj, SimFile)
                    ' Antenna comes before modulation. The modulation helper leaves out the
                    ' carrier leakage line for victim transmitters.
                    If Not VT.ModulationObj Is Nothing Then GetModulationInfo(SimFile, VT)


            End Select

        End If

    End Sub


    ''' <summary>
    ''' Writes the orbit, site or deployment block for interferer i, numbered from 1. TXorRX picks
    ''' the transmitter or receiver side, and an unlisted player type writes nothing.
    ''' </summary>
    Private Sub GetDynamicsINTERFERER(ByVal IT As TransmitterCls, ByVal IR As ReceiverCls, ByRef SimFile As List(Of String), ByVal i As Integer, ByVal TXorRX As String)

        ' i is the 1-based number printed in the interferer header lines.
        If TXorRX = "TX" Then


            ' Besides the satellite and station types, interferer transmitters accept deployment
            ' types such as HAPS, FS, MOBILE, Automotive Radar and EESS.
            Select Case IT.PlayerType


                Case "SAT"

                    ' i.ToString("###0") prints the number without padding or group separators.
                    ' Example: 12 prints "12".
                    SimFile.Add("INTERFERING TRANSMITTER-" & i.ToString("###0") & " | Satellite | " & IT.PlayerID.Trim)
                    SimFile.Add("   Semimajor axis                   =   " & IT.DynamicsObj.SemiMajorAxis.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Eccentricity                     =   " & IT.DynamicsObj.Eccentricity.ToString("0.0000000", culture_enUS).PadRight(20))
                    SimFile.Add("   Apogee                           =   " & IT.DynamicsObj.Apogee.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Perigee                          =   " & IT.DynamicsObj.Perigee.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Revolution time                  =   " & (IT.DynamicsObj.RevolutionTimeSeconds / 60).ToString("####0.000 min", culture_enUS).PadRight(20))
                    SimFile.Add("   Inclination angle                =   " & IT.DynamicsObj.Inclination.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Right ascension angle            =   " & IT.DynamicsObj.RightAscension.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Argument of perigee              =   " & IT.DynamicsObj.PerigeeArgument.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Mean anomaly                     =   " & IT.DynamicsObj.MeanAnomaly.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    If IT.DynamicsObj.isSSO Then SimFile.Add("   SSO MLTAN                        =   " & IT.DynamicsObj.MLTAN.ToString("HH:mm:ss").PadRight(20))
                    ' The epoch date and time are joined with " - " and not padded.
                    SimFile.Add("   Satellite epoch                  =   " & IT.DynamicsObj.EpochDate.ToString("dd/MM/yyyy") & " - " & IT.DynamicsObj.EpochTime.ToString("HH:mm:ss"))

                ' The Earth station interferer block has the same four site lines as the victim
                ' one.
                Case "ES"

                    SimFile.Add("INTERFERING TRANSMITTER-" & i.ToString("###0") & " | Earth Station | " & IT.PlayerID.Trim)
                    SimFile.Add("   Location Longitude               =   " & IT.Longitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Location Latitude                =   " & IT.Latitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Location Altitude                =   " & IT.Altitude.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Minimum Elevation                =   " & IT.MinimumElevation.ToString("##0.00000 deg", culture_enUS).PadRight(20))

                ' The labels in this GSO block are padded to the same width as the other blocks in
                ' this helper.
                Case "GSO"

                    SimFile.Add("INTERFERING TRANSMITTER-" & i.ToString("###0") & " | GSO Satellite | " & IT.PlayerID.Trim)
                    SimFile.Add("   GSO Longitude                    =   " & IT.Longitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   GSO Latitude                     =   " & IT.Latitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   GSO Altitude                     =   " & IT.Altitude.ToString("######0.0000 km", culture_enUS).PadRight(20))


                ' External interferer transmitters print the data file name and epoch only.
                Case "EXT"

                    SimFile.Add("INTERFERING TRANSMITTER-" & i.ToString("###0") & " | External Spacecraft | " & IT.PlayerID.Trim)
                    SimFile.Add("   Data File                        =   " & IT.DynamicsObj.ExternalFileName)
                    SimFile.Add("   Satellite epoch                  =   " & IT.DynamicsObj.EpochDate.ToString("dd/MM/yyyy") & " - " & IT.DynamicsObj.EpochTime.ToString("HH:mm:ss"))

                ' HAPS uses the shorter "INTERFERER-n" header, not "INTERFERING TRANSMITTER-n".
                Case "HAPS"

                    SimFile.Add("INTERFERER-" & i.ToString("###0") & " | HAPS Stations | " & IT.PlayerID.Trim)
                    ' NumberOfStations is printed with its default ToString, then padded.
                    SimFile.Add("   Number of HAPS earth stations    =   " & IT.NumberOfStations.ToString.PadRight(20))
                    ' DistanceStations is the spacing between HAPS stations, printed in
                    ' kilometres.
                    SimFile.Add("   Distance between HAPS stations   =   " & IT.DistanceStations.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Mean Altitude of stations        =   " & IT.AltitudeStations.ToString("######0.0000 km", culture_enUS).PadRight(20))


                    ' The HAPS platform position follows the station lines and is read from the
                    ' transmitter's own Longitude, Latitude and Altitude fields.
                    SimFile.Add("   Longitude of HAPS        =   " & IT.Longitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Latitude of HAPS         =   " & IT.Latitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Altitude of HAPS         =   " & IT.Altitude.ToString("######0.0000 km", culture_enUS).PadRight(20))

                ' Fixed station interferers are described by a longitude and latitude box,
                ' elevation and azimuth ranges, station kind flags and an elevation distribution.
                Case "FS"

                    SimFile.Add("INTERFERER-" & i.ToString("###0") & " | Fixed Stations | " & IT.PlayerID.Trim)
                    SimFile.Add("   Number of fixed stations         =   " & IT.NumberOfStations.ToString.PadRight(20))
                    ' The deployment box is printed as four boundaries: left and right longitude,
                    ' lower and upper latitude.
                    SimFile.Add("   Left longitude boundary          =   " & IT.LongitudeLeft.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Right longitude boundary         =   " & IT.LongitudeRight.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Lower latitude boundary          =   " & IT.LatitudeLower.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Upper latitude boundary          =   " & IT.LatitudeUpper.ToString("##0.00000 deg", culture_enUS).PadRight(20))

                    ' The elevation and azimuth limits are printed as start and stop values, five
                    ' decimals in degrees.
                    SimFile.Add("   Minimum elevation angle          =   " & IT.ElevationLower.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Maximum elevation angle          =   " & IT.ElevationUpper.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Azimuth start angle              =   " & IT.AzimuthStart.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Azimuth stop angle               =   " & IT.AzimuthEnd.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    ' AltitudeStations is printed as the mean altitude of the terminals, in
                    ' kilometres.
                    SimFile.Add("   Mean Altitude of terminals       =   " & IT.AltitudeStations.ToString("######0.0000 km", culture_enUS).PadRight(20))


                    ' The two station kind flags are tested on their own, so a block can list both
                    ' kinds, one or neither.
                    If IT.TerrestrialStations = True Then SimFile.Add("   Terrestrial Stations ")
                    ' The maritime line follows the terrestrial line when both flags are set.
                    If IT.MaritimeStations = True Then SimFile.Add("   Maritime Stations ")



                    ' ElevationDistribution is padded directly, so it must not be Nothing.
                    SimFile.Add("   Elevation distribution           =   " & IT.ElevationDistribution.PadRight(20))
                    ' K is printed only when the elevation distribution is Manual.
                    If IT.ElevationDistribution = "Manual" Then
                        ' Kmanual is printed with its default ToString, not with culture_enUS.
                        SimFile.Add("   K                                =   " & IT.Kmanual.ToString.PadRight(20))
                    End If


                ' No header line is added for mobile interferers. The block starts with the
                ' terminal count.
                Case "MOBILE"

                    ' Mobile terminals print the count, the latitude and longitude box and the
                    ' mean altitude, with no elevation or azimuth limits.
                    SimFile.Add("   Number of mobile terminals       =   " & IT.NumberOfStations.ToString.PadRight(20))
                    SimFile.Add("   Left longitude boundary          =   " & IT.LongitudeLeft.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Right longitude boundary         =   " & IT.LongitudeRight.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Lower latitude boundary          =   " & IT.LatitudeLower.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Upper latitude boundary          =   " & IT.LatitudeUpper.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Mean Altitude of terminals       =   " & IT.AltitudeStations.ToString("######0.0000 km", culture_enUS).PadRight(20))

                ' Automotive radar also has no header line. It prints the same box, elevation,
                ' azimuth and altitude lines as fixed stations, without the station kinds or
                ' distribution.
                Case "Automotive Radar"

                    ' NumberOfStations is labelled here as the number of radar locations.
                    SimFile.Add("   Number of radar locations        =   " & IT.NumberOfStations.ToString.PadRight(20))
                    SimFile.Add("   Left longitude boundary          =   " & IT.LongitudeLeft.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Right longitude boundary         =   " & IT.LongitudeRight.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Lower latitude boundary          =   " & IT.LatitudeLower.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Upper latitude boundary          =   " & IT.LatitudeUpper.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Minimum elevation angle          =   " & IT.ElevationLower.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Maximum elevation angle          =   " & IT.ElevationUpper.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Azimuth start angle              =   " & IT.AzimuthStart.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Azimuth stop angle               =   " & IT.AzimuthEnd.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Mean Altitude of terminals       =   " & IT.AltitudeStations.ToString("######0.0000 km", culture_enUS).PadRight(20))

                ' EESS prints the orbit block without a revolution time line, then the radar scan
                ' lines for its SensorMode.
                Case "EESS"

                    SimFile.Add("INTERFERER-" & i.ToString("###0") & " | EESS | " & IT.PlayerID.Trim)
                    SimFile.Add("   Semimajor axis                   =   " & IT.DynamicsObj.SemiMajorAxis.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Eccentricity                     =   " & IT.DynamicsObj.Eccentricity.ToString("0.0000000", culture_enUS).PadRight(20))
                    SimFile.Add("   Apogee                           =   " & IT.DynamicsObj.Apogee.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Perigee                          =   " & IT.DynamicsObj.Perigee.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Inclination angle                =   " & IT.DynamicsObj.Inclination.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Right ascension angle            =   " & IT.DynamicsObj.RightAscension.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Argument of perigee              =   " & IT.DynamicsObj.PerigeeArgument.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Mean anomaly                     =   " & IT.DynamicsObj.MeanAnomaly.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    If IT.DynamicsObj.isSSO Then SimFile.Add("   SSO MLTAN                        =   " & IT.DynamicsObj.MLTAN.ToString("HH:mm:ss").PadRight(20))
                    ' The EESS epoch uses the time format with its built-in " - " separator and is
                    ' not padded.
                    SimFile.Add("   Satellite epoch                  =   " & (IT.DynamicsObj.EpochDate.ToString("dd/MM/yyyy") & IT.DynamicsObj.EpochTime.ToString(" - HH:mm:ss")))

                    ' The radar scan lines depend on SensorMode. A mode not listed here adds
                    ' nothing.
                    Select Case IT.SensorMode

                        ' The radar scan lines print the same fields as the passive sensor scan
                        ' lines, with "Radar" in the labels.
                        Case "LINEAR"

                            SimFile.Add("   Radar tilt angle                 =   " & IT.TiltAngle.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                            SimFile.Add("   Radar rotation speed             =   " & IT.RotationSpeed.ToString("##0.000 deg/s", culture_enUS).PadRight(20))
                            SimFile.Add("   Radar scan range                 =   " & (IT.ScanStartAngle.ToString("##0.00000 deg", culture_enUS) & " - " & IT.ScanStopAngle.ToString("##0.00000 deg", culture_enUS)).PadRight(20))

                        ' Circular mode adds OpeningAngle as the rotation angle.
                        Case "CIRCULAR"

                            SimFile.Add("   Radar tilt angle                 =   " & IT.TiltAngle.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                            SimFile.Add("   Radar rotation angle             =   " & IT.OpeningAngle.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                            SimFile.Add("   Radar rotation speed             =   " & IT.RotationSpeed.ToString("##0.000 deg/s", culture_enUS).PadRight(20))
                            SimFile.Add("   Radar scan range                 =   " & (IT.ScanStartAngle.ToString("##0.00000 deg", culture_enUS) & " - " & IT.ScanStopAngle.ToString("##0.00000 deg", culture_enUS)).PadRight(20))

                        ' The interferer radar uses "FIXED" where the passive sensor uses "PUSH
                        ' BROOM". Both print tilt and OpeningAngle as the side angle.
                        Case "FIXED"

                            SimFile.Add("   Radar tilt angle                 =   " & IT.TiltAngle.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                            SimFile.Add("   Radar side angle                 =   " & IT.OpeningAngle.ToString("##0.00000 deg", culture_enUS).PadRight(20))

                    End Select


            End Select

        ElseIf TXorRX = "RX" Then


            ' Interfering receivers accept only SAT, ES, GSO and EXT. Any other type writes no
            ' receiver block.
            Select Case IR.PlayerType


                ' The satellite receiver block prints the full orbit set, including revolution
                ' time and the MLTAN line for sun-synchronous orbits.
                Case "SAT"

                    SimFile.Add("INTERFERING RECEIVER-" & i.ToString("###0") & " | Satellite | " & IR.PlayerID.Trim)
                    SimFile.Add("   Semimajor axis                   =   " & IR.DynamicsObj.SemiMajorAxis.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Eccentricty                      =   " & IR.DynamicsObj.Eccentricity.ToString("0.0000000", culture_enUS).PadRight(20))
                    SimFile.Add("   Apogee                           =   " & IR.DynamicsObj.Apogee.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Perigee                          =   " & IR.DynamicsObj.Perigee.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Revolution time                  =   " & (IR.DynamicsObj.RevolutionTimeSeconds / 60).ToString("####0.000 min", culture_enUS).PadRight(20))
                    SimFile.Add("   Inclination angle                =   " & IR.DynamicsObj.Inclination.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Right ascension angle            =   " & IR.DynamicsObj.RightAscension.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Argument of perigee              =   " & IR.DynamicsObj.PerigeeArgument.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Mean anomaly                     =   " & IR.DynamicsObj.MeanAnomaly.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    If IR.DynamicsObj.isSSO Then SimFile.Add("   SSO MLTAN                        =   " & IR.DynamicsObj.MLTAN.ToString("HH:mm:ss").PadRight(20))
                    ' The receiver epoch uses the time format that carries the " - " separator.
                    SimFile.Add("   Satellite epoch                  =   " & (IR.DynamicsObj.EpochDate.ToString("dd/MM/yyyy") & IR.DynamicsObj.EpochTime.ToString(" - HH:mm:ss")))

                ' The Earth station receiver prints the four site lines.
                Case "ES"

                    SimFile.Add("INTERFERING RECEIVER-" & i.ToString("###0") & " | Earth Station | " & IR.PlayerID.Trim)
                    SimFile.Add("   Location Longitude               =   " & IR.Longitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Location Latitude                =   " & IR.Latitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   Location Altitude                =   " & IR.Altitude.ToString("######0.0000 km", culture_enUS).PadRight(20))
                    SimFile.Add("   Minimum Elevation                =   " & IR.MinimumElevation.ToString("##0.00000 deg", culture_enUS).PadRight(20))

                ' The GSO receiver block uses the same three position fields as the GSO
                ' transmitter.
                Case "GSO"

                    SimFile.Add("INTERFERING RECEIVER-" & i.ToString("###0") & " | GSO Satellite | " & IR.PlayerID.Trim)
                    SimFile.Add("   GSO Longitude                    =   " & IR.Longitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   GSO Latitude                     =   " & IR.Latitude.ToString("##0.00000 deg", culture_enUS).PadRight(20))
                    SimFile.Add("   GSO Altitude                     =   " & IR.Altitude.ToString("######0.0000 km", culture_enUS).PadRight(20))


                ' External receivers print only the data file name and epoch.
                Case "EXT"

                    SimFile.Add("INTERFERING RECEIVER-" & i.ToString("###0") & " | External Spacecraft | " & IR.PlayerID.Trim)
                    SimFile.Add("   Data File                        =   " & IR.DynamicsObj.ExternalFileName)
                    SimFile.Add("   Satellite epoch                  =   " & IR.DynamicsObj.EpochDate.ToString("dd/MM/yyyy") & IR.DynamicsObj.EpochTime.ToString(" - HH:mm:ss"))


            End Select

        End If

    End Sub


    ''' <summary>
    ''' Writes the interfering transmitter's power, bandwidth, transmission mode, filter, antenna
    ''' and VCM/ACM table.
    ''' </summary>
    Private Sub GetInfoINTERFERER(ByVal TX As TransmitterCls, ByRef SimFile As List(Of String))

        ' The IFIC branch prints power, power density and bandwidth with no minimum range or
        ' modulation lines. The non-IFIC branch prints minimum range and modulation and doubles
        ' the bandwidth.
        If TX.IFICflag Then

            ' Transmit power is printed in dBW with three decimals. Example: 10.5 prints "10.500
            ' dBW".
            SimFile.Add("   RF Power level                   =   " & TX.TXPower.ToString("##0.000 dBW", culture_enUS).PadRight(20))
            ' The IFIC power density is printed as stored, in dBW/Hz with three decimals.
            SimFile.Add("   IFIC power density               =   " & TX.IFICPowerDensity.ToString("###0.000 dBW/Hz", culture_enUS).PadRight(20))

            ' IFIC bandwidth is ITBandwidth as is, and the non-IFIC branch below prints twice
            ' ITBandwidth. Above 1000 kHz the value switches to MHz. Example: 1500000 Hz prints as
            ' 1.500 MHz.
            If TX.ITBandwidth / 1000 > 1000 Then
                SimFile.Add("   RF interferer bandwidth          =   " & (TX.ITBandwidth / 1000000).ToString("#######0.000 MHz", culture_enUS).PadRight(20))
            Else
                ' Example: an ITBandwidth of 500000 gives 500 kHz, which is not above 1000, so it
                ' prints "500.00 kHz".
                SimFile.Add("   RF interferer bandwidth          =   " & (TX.ITBandwidth / 1000).ToString("#######0.00 kHz", culture_enUS).PadRight(20))
            End If

            ' In the IFIC branch frequency, attenuation and polarisation come after the bandwidth.
            ' In the other branch they come before the modulation and bandwidth.
            SimFile.Add("   Transmitter Frequency            =   " & TX.Frequency.ToString("##0.000000 GHz", culture_enUS).PadRight(20))
            SimFile.Add("   Additional Attenuation           =   " & TX.EnvAttenuation.ToString("##0.00 dB", culture_enUS).PadRight(20))
            ' PolarisationLoss is printed as the polarisation discrimination in dB.
            SimFile.Add("   Polarisation discrimination      =   " & TX.PolarisationLoss.ToString("##0.00 dB", culture_enUS).PadRight(20))


        Else

            ' Non-IFIC interferers print the RF power line first as well.
            SimFile.Add("   RF Power level                   =   " & TX.TXPower.ToString("##0.000 dBW", culture_enUS).PadRight(20))

            ' As for the victim, a minimum range of zero or less prints NONE in place of a
            ' distance.
            If TX.MinimumRange > 0 Then
                SimFile.Add("   Minimum range for RF power ON    =   " & TX.MinimumRange.ToString("######0.0000 km", culture_enUS).PadRight(20))
            Else
                SimFile.Add("   Minimum range for RF power ON    =    NONE")
            End If

            ' Frequency, attenuation and polarisation precede the modulation block in this branch.
            SimFile.Add("   Transmitter Frequency            =   " & TX.Frequency.ToString("##0.000000 GHz", culture_enUS).PadRight(20))
            SimFile.Add("   Additional Attenuation           =   " & TX.EnvAttenuation.ToString("##0.00 dB", culture_enUS).PadRight(20))
            SimFile.Add("   Polarisation discrimination      =   " & TX.PolarisationLoss.ToString("##0.00 dB", culture_enUS).PadRight(20))


            ' The modulation block is called here without a Nothing check, so non-IFIC interferers
            ' need a ModulationObj. Since isVictim is False for interferers, it also prints the
            ' carrier leakage line for PSK schemes.
            GetModulationInfo(SimFile, TX)

            ' Example: an ITBandwidth of 750000 gives 1500 kHz here, so it prints as 1.500 MHz.
            If (2 * TX.ITBandwidth / 1000) > 1000 Then
                SimFile.Add("   RF interferer bandwidth          =   " & (2 * TX.ITBandwidth / 1000000).ToString("#######0.000 MHz", culture_enUS).PadRight(20))
            Else
                ' Example: an ITBandwidth of 250000 gives 500 kHz after doubling and prints
                ' "500.00 kHz".
                SimFile.Add("   RF interferer bandwidth          =   " & (2 * TX.ITBandwidth / 1000).ToString("#######0.00 kHz", culture_enUS).PadRight(20))
            End If

        End If


        ' The transmission mode lines follow for both IFIC and non-IFIC interferers.
        If TX.TransmContinuos Then

            ' When TransmContinuos is set, one line reports continuous transmission.
            SimFile.Add("   Continuos interference transmission      ")

        Else

            ' Otherwise the report states that the interferer transmits only when visible.
            SimFile.Add("   Interference transmission only when visible")

        End If

        ' The escaped % prints the duty cycle as stored, with no scaling.
        SimFile.Add("   Duty Cycle                       =   " & TX.DutyCycle.ToString("##0 \%", culture_enUS).PadRight(20))


        ' Both Butterworth lines are guarded by the same flag, so the order and cut-off are
        ' printed together.
        If TX.ButterWorth Then SimFile.Add("   Butterworth filter order         =   " & TX.ButterWorthOrder.ToString.PadRight(20))
        ' ButterWorthFrequency is printed with culture_enUS but no format string, so it uses the
        ' general numeric format with a period as the decimal point.
        If TX.ButterWorth Then SimFile.Add("   cut-off frequency rel.to symbol rate  =   " & TX.ButterWorthFrequency.ToString(culture_enUS).PadRight(20))
        ' The exclusion cone line appears only for a positive angle.
        If TX.ExclusionAngle > 0 Then SimFile.Add("   Exclusion cone angle             =   " & TX.ExclusionAngle.ToString("##0.00000 deg", culture_enUS).PadRight(20))

        ' The interferer antenna is used without a Nothing check, unlike the victim transmitter's,
        ' so every interferer transmitter needs an AntennaObj.
        GetAntennaInfo(TX.AntennaObj, SimFile)

        ' The table has ten fixed slots, and any slot with an angle of exactly 0 is left out.
        ' VcmAcmAngle and VcmAcmGain need at least ten elements.
        If TX.VcmAcmMode Then

            ' The slot count is fixed at ten and does not depend on the array lengths.
            For i As Integer = 0 To 9

                ' Only the angle is tested, so a slot with a zero angle is left out even if its
                ' gain is nonzero.
                If TX.VcmAcmAngle(i) <> 0 Then

                    ' Slot numbers come from the array index plus one, so a skipped slot leaves a
                    ' gap. Example: nonzero angles in slots 0 and 2 print Angle1 and Angle3.
                    SimFile.Add("   Angle" & (i + 1).ToString & " =  " & TX.VcmAcmAngle(i).ToString("##0.00000 deg", culture_enUS) & "        Gain" & (i + 1).ToString & " =  " & TX.VcmAcmGain(i).ToString("##0.00 dB", culture_enUS))

                End If

            Next

        End If


    End Sub

    ''' <summary>
    ''' Prints the antenna type, then the parameters for that pattern. Any other type prints only
    ''' its name. AntennaObj must not be Nothing.
    ''' </summary>
    Public Sub GetAntennaInfo(ByVal AntennaObj As AntennaCls, ByRef SimFile As List(Of String))

        ' The type name is printed as stored, before any pattern-specific lines.
        SimFile.Add("   Antenna Type                     =   " & AntennaObj.AntennaType)

        ' The type name must match one of these strings exactly. An unmatched type prints only the
        ' type line written above.
        Select Case AntennaObj.AntennaType

            ' All the pattern names in this group share the same three lines: gain, diameter and
            ' efficiency.
            Case "Parabolic-APP 7 / Annex 6", "Parabolic-APP 8 / Annex 3", "Parabolic-F.699", "Parabolic-APP 7 / Annex 3", "Parabolic-F.699-3dB", "Parabolic-F.1245", "MOD APP 7 / Annex 3",
                    "Parabolic-S.465", "Parabolic-32-25log(phi)", "Parabolic-S.580", "Parabolic-S.1428", "Parabolic-SA.1811p", "Parabolic-SA.1811a", "Parabolic-EN302217-38dBi",
                    "Parabolic-EN302217-50dBi", "Parabolic-RS.1813a", "Parabolic-RS.1813p", "Parabolic-Hibleo-2", "Parabolic-special", "Phased Array HAPS", "Phased-Array-Hibleo-2-TG1-9"

                ' Maximum gain is printed in dBi with two decimals. Example: 45.3 prints "45.30
                ' dBi".
                SimFile.Add("   Maximum Antenna Gain             =   " & AntennaObj.GainMaxdB.ToString("#0.00 dBi", culture_enUS).PadRight(20))
                ' Diameter is printed in metres with two decimals.
                SimFile.Add("   Antenna Diameter                 =   " & AntennaObj.Diameter.ToString("###0.00 m", culture_enUS).PadRight(20))
                ' The escaped % prints the efficiency as stored, with no scaling.
                SimFile.Add("   Antenna Efficiency               =   " & AntennaObj.Efficiency.ToString("#00.00 \%", culture_enUS).PadRight(20))

            ' S.672 adds LN, Z and the pointing line to the basic three lines.
            Case "Parabolic-S.672"

                SimFile.Add("   Maximum Antenna Gain             =   " & AntennaObj.GainMaxdB.ToString("#0.00 dBi", culture_enUS).PadRight(20))
                SimFile.Add("   Antenna Diameter                 =   " & AntennaObj.Diameter.ToString("###0.00 m", culture_enUS).PadRight(20))
                SimFile.Add("   Antenna Efficiency               =   " & AntennaObj.Efficiency.ToString("#00.00 \%", culture_enUS).PadRight(20))
                SimFile.Add("   LN (near-in-side-lobe level)     =   " & AntennaObj.LN.ToString("##0.00 dB", culture_enUS).PadRight(20))
                ' The Z format ends in three spaces and has no unit, because Z is a ratio of axes.
                SimFile.Add("   Z (major axis/minor axis)        =   " & AntennaObj.Z.ToString("###0.00   ", culture_enUS).PadRight(20))

                ' Exactly one pointing line is written, chosen by PointingToEC.
                If AntennaObj.PointingToEC Then SimFile.Add("   Antenna Pointing                 =   Earth Centre")
                If Not AntennaObj.PointingToEC Then SimFile.Add("   Antenna Pointing                 =   Steerable")

            ' Annex 1.1 prints LN but no Z.
            Case "Parabolic-S.672 Annex 1.1"

                SimFile.Add("   Maximum Antenna Gain             =   " & AntennaObj.GainMaxdB.ToString("#0.00 dBi", culture_enUS).PadRight(20))
                SimFile.Add("   Antenna Diameter                 =   " & AntennaObj.Diameter.ToString("###0.00 m", culture_enUS).PadRight(20))
                SimFile.Add("   Antenna Efficiency               =   " & AntennaObj.Efficiency.ToString("#00.00 \%", culture_enUS).PadRight(20))
                SimFile.Add("   LN (near-in-side-lobe level)     =   " & AntennaObj.LN.ToString("##0.00 dB", culture_enUS).PadRight(20))

                If AntennaObj.PointingToEC Then SimFile.Add("   Antenna Pointing                 =   Earth Centre")
                If Not AntennaObj.PointingToEC Then SimFile.Add("   Antenna Pointing                 =   Steerable")


            ' The modified S.672 pattern adds LF after LN and has no Z line.
            Case "Parabolic-S.672 Modified"

                SimFile.Add("   Maximum Antenna Gain             =   " & AntennaObj.GainMaxdB.ToString("#0.00 dBi", culture_enUS).PadRight(20))
                SimFile.Add("   Antenna Diameter                 =   " & AntennaObj.Diameter.ToString("###0.00 m", culture_enUS).PadRight(20))
                SimFile.Add("   Antenna Efficiency               =   " & AntennaObj.Efficiency.ToString("#00.00 \%", culture_enUS).PadRight(20))
                SimFile.Add("   LN (near-in-side-lobe level)     =   " & AntennaObj.LN.ToString("##0.00 dB", culture_enUS).PadRight(20))
                SimFile.Add("   LF (far-in-side-lobe level)      =   " & AntennaObj.LF.ToString("##0.00 dB", culture_enUS).PadRight(20))

                If AntennaObj.PointingToEC Then SimFile.Add("   Antenna Pointing                 =   Earth Centre")
                If Not AntennaObj.PointingToEC Then SimFile.Add("   Antenna Pointing                 =   Steerable")


            ' S.1528 prints the same fields as S.672.
            Case "Parabolic-S.1528"

                SimFile.Add("   Maximum Antenna Gain             =   " & AntennaObj.GainMaxdB.ToString("#0.00 dBi", culture_enUS).PadRight(20))
                SimFile.Add("   Antenna Diameter                 =   " & AntennaObj.Diameter.ToString("###0.00 m", culture_enUS).PadRight(20))
                SimFile.Add("   Antenna Efficiency               =   " & AntennaObj.Efficiency.ToString("#00.00 \%", culture_enUS).PadRight(20))
                SimFile.Add("   LN (near-in-side-lobe level)     =   " & AntennaObj.LN.ToString("##0.00 dB", culture_enUS).PadRight(20))
                SimFile.Add("   Z (major axis/minor axis)        =   " & AntennaObj.Z.ToString("###0.00   ", culture_enUS).PadRight(20))

                If AntennaObj.PointingToEC Then SimFile.Add("   Antenna Pointing                 =   Earth Centre")
                If Not AntennaObj.PointingToEC Then SimFile.Add("   Antenna Pointing                 =   Steerable")


            ' These patterns are described by maximum gain alone, with no diameter or efficiency.
            Case "RotatingAntenna", "F.1336 Toroidal", "F.1336 low gain directional", "Toroid", "Shaped", "Cardioid", "Automotive-Radar", "Omnidirectional", "Isoflux"

                SimFile.Add("   Maximum Antenna Gain             =   " & AntennaObj.GainMaxdB.ToString("#0.00 dBi", culture_enUS).PadRight(20))

            ' User-Design prints a table of angle and gain pairs, then the maximum gain and the
            ' pointing line.
            Case "User-Design"

                ' Each UDAlist entry holds an angle at index 0 and a gain at index 1.
                For i As Integer = 0 To AntennaObj.UDAlist.Count - 1

                    ' Row numbers are padded to two columns and each value is padded left to ten.
                    ' Example: an angle of 45 prints "  45.0 deg" after "Angle 1 : ".
                    If i = 0 Then SimFile.Add("                                      Angle " & (i + 1).ToString.PadRight(2) & ": " & AntennaObj.UDAlist(i)(0).ToString("###0.0 deg", culture_enUS).PadLeft(10) & " Gain " & (i + 1).ToString.PadRight(2) & ": " & AntennaObj.UDAlist(i)(1).ToString("##0.0 dBi", culture_enUS).PadLeft(10))
                    ' This text is built the same way as for the first row, so every row is
                    ' formatted alike.
                    If i > 0 Then SimFile.Add("                                      Angle " & (i + 1).ToString.PadRight(2) & ": " & AntennaObj.UDAlist(i)(0).ToString("###0.0 deg", culture_enUS).PadLeft(10) & " Gain " & (i + 1).ToString.PadRight(2) & ": " & AntennaObj.UDAlist(i)(1).ToString("##0.0 dBi", culture_enUS).PadLeft(10))

                Next

                ' The maximum gain follows the table, not the type line.
                SimFile.Add("   Maximum Antenna Gain             =   " & AntennaObj.GainMaxdB.ToString("#0.00 dBi", culture_enUS).PadRight(20))

                ' User-Design uses its own wording for the pointing line.
                If AntennaObj.PointingToEC Then SimFile.Add("   User Design pointing             =   Earth Centre")
                If Not AntennaObj.PointingToEC Then SimFile.Add("   User Design pointing             =   Steerable")

            ' This pattern adds the A coefficient after the three basic lines and labels it in
            ' dBi.
            Case "Parabolic-A-25log(phi)"

                SimFile.Add("   Maximum Antenna Gain             =   " & AntennaObj.GainMaxdB.ToString("#0.00 dBi", culture_enUS).PadRight(20))
                SimFile.Add("   Antenna Diameter                 =   " & AntennaObj.Diameter.ToString("###0.00 m", culture_enUS).PadRight(20))
                SimFile.Add("   Antenna Efficiency               =   " & AntennaObj.Efficiency.ToString("#00.00 \%", culture_enUS).PadRight(20))
                ' coefA uses the same two-decimal dBi format as the maximum gain.
                SimFile.Add("   A Coefficient                    =   " & AntennaObj.coefA.ToString("#0.00 dBi", culture_enUS).PadRight(20))


        End Select

    End Sub


    ''' <summary>
    ''' Writes victim visibility and contact times, per-interferer visibility and interference times
    ''' with criterion statistics, and then the aggregated and subset statistics.
    ''' </summary>
    Private Sub GetTransmAndVisibStats(ByVal SimulationObj As SimulationCls, ByRef SimFile As List(Of String))

        ' The victim link ends are read again here from the same VTVRLink used by PrintAssessment.
        Dim VT As TransmitterCls = SimulationObj.SystemObj.VTVRLink.Transmitter
        Dim VR As ReceiverCls = SimulationObj.SystemObj.VTVRLink.Receiver
        Dim IT As TransmitterCls
        Dim IR As ReceiverCls

        ' ' VICTIM STATISTICS
        Dim VictimStats As ResultsStatisticsCls = SimulationObj.SimulationResults.SingleLinkStatisticsList.Item(0)

        ' These strings are computed once for the victim and reused by whichever receiver-type
        ' layout is chosen below.
        Dim T_VTVRVisibility As String
        Dim PER_VTVRVisibility As String
        Dim T_CONTACT As String
        Dim PER_CONTACT As String
        Dim PFD_VICTIM As String
        Dim PFD_VICTIM_EXCESS As String

        ' Step counts are turned into minutes. Example: 120 steps at a 30 s step gives 60.00 min.
        T_VTVRVisibility = (VictimStats.VTVRVisibility * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
        ' The format ends in an unescaped %, which multiplies the value by 100 before printing. A
        ' ratio of step counts becomes a percentage this way: 300 of 1200 steps gives 0.25 and
        ' prints "25.0000 %". Don't divide by 100 elsewhere or escape the sign here.
        PER_VTVRVisibility = (VictimStats.VTVRVisibility / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)
        ' The contact count is turned into minutes the same way as the visibility count.
        T_CONTACT = (VictimStats.VTVRContact * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
        ' The contact share uses the same unscaled ratio with an unescaped percent sign as the
        ' visibility share.
        PER_CONTACT = (VictimStats.VTVRContact / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)
        ' PFD_VICTIM is cleared before the two frequency tests that fill it.
        PFD_VICTIM = ""

        ' The PFD unit follows the transmitted frequency: above 10 it is per MHz, otherwise per 4
        ' kHz. PFD_VICTIM starts empty and stays empty only if neither test holds.
        If SimulationObj.SystemObj.VTVRLink.TransmittedFrequency > 10 Then PFD_VICTIM = SimulationObj.SystemObj.VTVRLink.PFDMax.ToString("###0.0 dBW/m2/MHz", culture_enUS)
        ' A TransmittedFrequency of exactly 10 falls here and gets the per 4 kHz unit.
        If SimulationObj.SystemObj.VTVRLink.TransmittedFrequency <= 10 Then PFD_VICTIM = SimulationObj.SystemObj.VTVRLink.PFDMax.ToString("###0.0 dBW/m2/4kHz", culture_enUS)
        ' PFDExcessMax is printed in dB with two decimals.
        PFD_VICTIM_EXCESS = SimulationObj.SystemObj.VTVRLink.PFDExcessMax.ToString("####0.00 dB", culture_enUS)

        ' The victim receiver type picks one of five wordings. A type with no Case writes no
        ' victim statistics lines.
        Select Case VR.PlayerType

            ' This group matches the receiver types that use the four-criterion table in
            ' AddCriterionStats.
            Case "SAT", "EXT", "ES", "AIRPLANE", "GSO"

                ' Labels are padded to 50 columns and values to fixed widths so the figures line
                ' up. The passive sensor, FSS, radar and airborne lines below are not aligned this
                ' way.
                SimFile.Add(" Victim RX is in view of Victim TX for            ".PadRight(50) & T_VTVRVisibility.PadLeft(16) & "   = " & PER_VTVRVisibility.PadLeft(10))
                ' Contact time uses the same column layout as visibility, so both figures line up.
                SimFile.Add(" Victim RX has a link to Victim TX for            ".PadRight(50) & T_CONTACT.PadLeft(16) & "   = " & PER_CONTACT.PadLeft(10))

                ' The PFD and PFD excess lines are written only for Earth station victims that are
                ' not IFIC.
                If VR.PlayerType = "ES" And VR.IFICflag = False Then
                    ' PFD_VICTIM is appended after a 50-column label without further padding.
                    SimFile.Add(" Max. PFD at VR due to VT                        ".PadRight(50) & PFD_VICTIM)
                End If
                ' The excess line uses the same Earth station and IFIC test as the PFD line.
                If VR.PlayerType = "ES" And VR.IFICflag = False Then
                    SimFile.Add(" Max. PFD excess                                 ".PadRight(50) & PFD_VICTIM_EXCESS)
                End If


            ' For passive sensors and the other measurement receivers, only contact time is
            ' reported and visibility is not printed.
            Case "PS"

                SimFile.Add(" Passive sensor collects measurements for " & T_CONTACT & "    = " & PER_CONTACT)


            ' The FSS wording reports contact time as the time the station collects measurements.
            Case "FSS"

                SimFile.Add(" FS Station collects measurements for " & T_CONTACT & "    = " & PER_CONTACT)

            ' "AIRBORNE" has a statistics wording here although the victim parameter helper has no
            ' case for it.
            Case "AIRBORNE"

                SimFile.Add(" Airborne Radar collects measurements for " & T_CONTACT & "    = " & PER_CONTACT)


            ' The terrestrial radar wording follows the same pattern as the FSS one.
            Case "RADAR"

                SimFile.Add(" Terrestrial Radar collects measurements for " & T_CONTACT & "    = " & PER_CONTACT)

        End Select

        ' A blank line separates the victim statistics from the first interferer's statistics.
        SimFile.Add("")

        ' The per-interferer strings are declared once and overwritten on each pass of the loop
        ' below.
        Dim T_InterfVisib As String
        Dim PER_InterfVisib As String
        Dim T_CONT_InterfVisib As String
        Dim PER_CONT_InterfVisib As String
        Dim T_InterfVisib_IRVisib As String
        Dim PER_InterfVisib_IRVisib As String

        Dim T_ActInterfReceived As String
        Dim PER_ActInterfReceived As String
        Dim T_VTITVRContact As String
        Dim PER_VTITVRContact As String
        Dim T_ActExcessInterf As String
        Dim PER_ActExcessInterfCT As String
        Dim PER_ActExcessInterfST As String


        ' The interferer count again bounds ITIRLink, ITVRLink and SingleLinkStatisticsList.
        For i As Integer = 0 To SimulationObj.SystemObj.NumberofInterferer - 1


            ' Entry i of SingleLinkStatisticsList holds the statistics for interferer i. It must
            ' follow the same order as ITIRLink and ITVRLink.
            VictimStats = SimulationObj.SimulationResults.SingleLinkStatisticsList.Item(i)
            ' ITVRVisibility counts the steps in which the interferer is visible from the victim
            ' receiver. It is converted to minutes and to a share of all steps.
            T_InterfVisib = (VictimStats.ITVRVisibility * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
            PER_InterfVisib = (VictimStats.ITVRVisibility / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)
            ' VTVRContactITVRvisible counts steps with victim contact while the interferer is
            ' visible.
            T_CONT_InterfVisib = (VictimStats.VTVRContactITVRvisible * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
            PER_CONT_InterfVisib = (VictimStats.VTVRContactITVRvisible / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)
            ' ITIRVisibility counts steps in which the interferer's own receiver is visible.
            T_InterfVisib_IRVisib = (VictimStats.ITIRVisibility * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
            PER_InterfVisib_IRVisib = (VictimStats.ITIRVisibility / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)
            ' This is built from the same counter as T_CONT_InterfVisib and is used only in the
            ' passive sensor branch.
            T_ActInterfReceived = (VictimStats.VTVRContactITVRvisible * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
            PER_ActInterfReceived = (VictimStats.VTVRContactITVRvisible / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)
            ' VTITVRContact counts the steps in which the active victim receiver is interfered.
            T_VTITVRContact = (VictimStats.VTITVRContact * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
            PER_VTITVRContact = (VictimStats.VTITVRContact / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)

            ' The excess duration is printed once, with two different percentages after it.
            T_ActExcessInterf = (VictimStats.ITVRExcessInterference * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
            ' This percentage is taken against victim contact steps. The next one is taken against
            ' all simulation steps.
            If VictimStats.VTVRContact <> 0 Then PER_ActExcessInterfCT = (VictimStats.ITVRExcessInterference / VictimStats.VTVRContact).ToString("##0.0000 %", culture_enUS) Else PER_ActExcessInterfCT = (0.0).ToString("##0.0000 %", culture_enUS)
            ' Example: 60 excess steps out of 1200 gives 0.05, which the unescaped percent sign
            ' prints as "5.0000 %".
            PER_ActExcessInterfST = (VictimStats.ITVRExcessInterference / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)


            ' IT and IR are looked up only to print their IDs on the per-interferer lines.
            IT = SimulationObj.SystemObj.ITIRLink(i).Transmitter
            IR = SimulationObj.SystemObj.ITIRLink(i).Receiver


            ' This is the same victim receiver type as VR.PlayerType and chooses the wording of
            ' the per-interferer lines.
            Select Case SimulationObj.SystemObj.VTVRLink.Receiver.PlayerType

                ' This group uses 50-column labels and padded figures, and adds PFD lines for
                ' Earth station victims.
                Case "SAT", "EXT", "ES", "AIRPLANE", "GSO"

                    ' The row starts with the interferer number padded to four columns, then the
                    ' trimmed victim and interferer IDs. Example: interferer 1 gives "1   " before
                    ' the names.
                    SimFile.Add(((i + 1).ToString.PadRight(4) & VR.PlayerID.Trim & " can view " & IT.PlayerID.Trim & " for ").PadRight(50) & T_InterfVisib.PadLeft(16) & "   = " & PER_InterfVisib.PadLeft(10))
                    ' The figures on this row come from VTVRContactITVRvisible.
                    SimFile.Add(" Active Victim RX is in view of Interferer        ".PadRight(50) & T_CONT_InterfVisib.PadLeft(16) & "   = " & PER_CONT_InterfVisib.PadLeft(10))

                    ' This row reports how long the interferer's own receiver is in view.
                    SimFile.Add(" Interfering RX is in view of Interferer          ".PadRight(50) & T_InterfVisib_IRVisib.PadLeft(16) & "   = " & PER_InterfVisib_IRVisib.PadLeft(10))

                    ' The receives-interference row uses the VTITVRContact count.
                    SimFile.Add(" Active Victim RX receives interference           ".PadRight(50) & T_VTITVRContact.PadLeft(16) & "   = " & PER_VTITVRContact.PadLeft(10))
                    ' Both excess rows print the same duration and differ only in the percentage
                    ' base.
                    SimFile.Add(" Excessive Interference w.r.t. contact time       ".PadRight(50) & T_ActExcessInterf.PadLeft(16) & "   = " & PER_ActExcessInterfCT.PadLeft(10))
                    SimFile.Add(" Excessive Interference w.r.t. Simulation time    ".PadRight(50) & T_ActExcessInterf.PadLeft(16) & "   = " & PER_ActExcessInterfST.PadLeft(10))

                    ' Only Earth station victims get the per-interferer PFD lines.
                    If VR.PlayerType = "ES" Then


                        ' The same frequency test as for the victim picks the PFD unit for this
                        ' interferer's link.
                        If SimulationObj.SystemObj.ITVRLink.Item(i).TransmittedFrequency > 10 Then SimFile.Add(" Max. PFD at VR due to IT                         ".PadRight(50) & SimulationObj.SystemObj.ITVRLink.Item(i).PFDMax.ToString("###0.0 dBW/m2/MHz", culture_enUS))
                        ' ITVRLink must hold an entry for each interferer index, in the same order
                        ' as ITIRLink.
                        If SimulationObj.SystemObj.ITVRLink.Item(i).TransmittedFrequency <= 10 Then SimFile.Add(" Max. PFD at VR due to IT                        ".PadRight(50) & SimulationObj.SystemObj.ITVRLink.Item(i).PFDMax.ToString("###0.0 dBW/m2/4kHz", culture_enUS))
                        ' The per-interferer PFD excess prints with one decimal, while the victim
                        ' PFD excess prints with two.
                        SimFile.Add(" Max. PFD excess at VR due to IT                  ".PadRight(50) & SimulationObj.SystemObj.ITVRLink.Item(i).PFDExcessMax.ToString("###0.0 dB", culture_enUS))


                    End If

                ' The passive sensor rows print IDs without trimming and figures without padding,
                ' so their columns are not fixed.
                Case "PS"

                    ' This row uses the contact-while-visible figures instead of plain visibility.
                    SimFile.Add((" " & VR.PlayerID & " can view " & IT.PlayerID & " for ").PadRight(50) & T_ActInterfReceived & "    = " & PER_ActInterfReceived)
                    ' These labels are padded to 40 columns, not 50.
                    SimFile.Add(" Interfering RX is in view of Interferer  ".PadRight(40) & T_InterfVisib_IRVisib & "    = " & PER_InterfVisib_IRVisib)
                    ' This row reports the VTITVRContact figures as the time the sensor receives
                    ' interference.
                    SimFile.Add(" Passive sensor receives interference for ".PadRight(40) & T_VTITVRContact & "    = " & PER_VTITVRContact)
                    ' In RS2017Mode, harmful interference is reported as a share of contact time.
                    ' Otherwise it is reported as a share of simulation time.
                    If SimulationObj.SystemObj.VTVRLink.Receiver.RS2017Mode Then                 ' ' check if new RS 2017 mode
                        SimFile.Add(" Passive sensor receives harmful interference for " & T_ActExcessInterf & "    = " & PER_ActExcessInterfCT)
                    Else
                        SimFile.Add(" Passive sensor receives harmful interference for " & T_ActExcessInterf & "    = " & PER_ActExcessInterfST)

                    End If



                ' FSS rows use plain visibility on the first row and always report harmful
                ' interference against simulation time.
                Case "FSS"

                    SimFile.Add((" " & VR.PlayerID & " can view " & IT.PlayerID & " for ").PadRight(50) & T_InterfVisib & "    = " & PER_InterfVisib)
                    SimFile.Add(" Interfering RX is in view of Interferer  ".PadRight(40) & T_InterfVisib_IRVisib & "    = " & PER_InterfVisib_IRVisib)
                    SimFile.Add(" FS Station receives interference for ".PadRight(40) & T_VTITVRContact & "    = " & PER_VTITVRContact)
                    ' No RS2017Mode test is made here, so the simulation-time share is always
                    ' used.
                    SimFile.Add(" FS Station receives harmful interference for " & T_ActExcessInterf & "    = " & PER_ActExcessInterfST)

                ' Radar rows follow the FSS pattern with radar wording.
                Case "RADAR"

                    SimFile.Add((" " & VR.PlayerID & " can view " & IT.PlayerID & " for ").PadRight(50) & T_InterfVisib & "    = " & PER_InterfVisib)
                    SimFile.Add(" Interfering RX is in view of Interferer  ".PadRight(40) & T_InterfVisib_IRVisib & "    = " & PER_InterfVisib_IRVisib)
                    SimFile.Add(" Terrestrial Radar receives interference for ".PadRight(40) & T_VTITVRContact & "    = " & PER_VTITVRContact)
                    SimFile.Add(" Terrestrial Radarreceives harmful interference for " & T_ActExcessInterf & "    = " & PER_ActExcessInterfST)

                ' Airborne radar rows follow the same pattern.
                Case "AIRBORNE"

                    SimFile.Add((" " & VR.PlayerID & " can view " & IT.PlayerID & " for ").PadRight(50) & T_InterfVisib & "    = " & PER_InterfVisib)
                    SimFile.Add(" Interfering RX is in view of Interferer  ".PadRight(40) & T_InterfVisib_IRVisib & "    = " & PER_InterfVisib_IRVisib)
                    SimFile.Add(" Airborne Radar receives interference for ".PadRight(40) & T_VTITVRContact & "    = " & PER_VTITVRContact)
                    SimFile.Add(" Airborne Radar receives harmful interference for " & T_ActExcessInterf & "    = " & PER_ActExcessInterfST)


            End Select



            ' ' INTERFERER STATISTICS
            AddCriterionStats(SimulationObj, SimulationObj.SimulationResults.SingleLinkStatisticsList.Item(i), SimFile)

            ' Two blank lines separate one interferer's block from the next.
            SimFile.Add("")
            SimFile.Add("")

        Next

        ' setIDtxt collects the interferer IDs of a subset.
        Dim setIDtxt As String = ""

        ' ' AGGREGATED INTERF STATISTICS
        If SimulationObj.SystemObj.NumberofInterferer > 1 Then

            ' The aggregated section appears only with two or more interferers. With a single
            ' interferer it would repeat that interferer's own figures.
            SimFile.Add("AGGREGATED INTERFERENCE STATISTICS")
            SimFile.Add("")

            ' The aggregated statistics go through the same criterion table builder as a single
            ' link.
            AddCriterionStats(SimulationObj, SimulationObj.SimulationResults.AggregatedStatisticsObj, SimFile)

            SimFile.Add("")
            SimFile.Add("")

            ' ' here subsets

            If SimulationObj.SimulationResults.SubsetAggregatedStatisticsList.Count > 0 Then

                ' Subsets are printed only inside the aggregated section, so they are skipped when
                ' there is one interferer or none.
                For iii As Integer = 0 To SimulationObj.SimulationResults.SubsetAggregatedStatisticsList.Count - 1

                    ' The interferer list text is reset for each subset so that IDs don't carry
                    ' over from the previous subset.
                    setIDtxt = ""

                    ' The subset heading shows SubsetID, not the loop index.
                    SimFile.Add("AGGREGATED INTERFERENCE STATISTICS for SUBSET #" & SimulationObj.SimulationResults.SubsetAggregatedStatisticsList(iii).SubsetID.ToString)
                    ' SubsetMetricsList(iii) is paired by index with
                    ' SubsetAggregatedStatisticsList(iii). Both lists must hold the subsets in the
                    ' same order.
                    For ii As Integer = 0 To SimulationObj.SystemObj.SubsetMetricsList(iii).InterferersIDList.Count - 1

                        ' Each ID is followed by a space, so the list ends with one. Example: IDs
                        ' 3 and 5 give "INTERFERERS:3 5 ".
                        setIDtxt = setIDtxt & SimulationObj.SystemObj.SubsetMetricsList(iii).InterferersIDList(ii) & " "

                    Next

                    ' The ID list is written right after "INTERFERERS:" with no separating space.
                    SimFile.Add("INTERFERERS:" & setIDtxt)
                    SimFile.Add("")
                    ' Each subset gets its own criterion table from its entry in
                    ' SubsetAggregatedStatisticsList.
                    AddCriterionStats(SimulationObj, SimulationObj.SimulationResults.SubsetAggregatedStatisticsList(iii), SimFile)
                    SimFile.Add("")
                    SimFile.Add("")

                Next

            End If

        End If


    End Sub

    ''' <summary>
    ''' Writes the modulation scheme and the parameters that apply to it. Carrier Only and any
    ''' unlisted scheme print just the scheme name.
    ''' </summary>
    Private Sub GetModulationInfo(ByRef SimFile As List(Of String), ByVal TX As TransmitterCls)

        ' The scheme name is always printed, including for schemes with no Case below.
        SimFile.Add("   Modulation Type                  =   " & TX.ModulationObj.ModulationScheme)

        ' The scheme name is compared with exact strings.
        Select Case TX.ModulationObj.ModulationScheme


            ' Carrier Only has no parameters, so the case is empty and only the scheme line is
            ' printed.
            Case "Carrier Only"



            ' The PSK schemes print a symbol rate and, for interferers only, the carrier leakage.
            Case "BPSK", "8PSK", "QPSK", "16PSK"

                ' Symbol rate is stored per second. It prints in ks/s, or in Ms/s once above 1000
                ' ks/s. Example: 2500000 prints as 2.500 Ms/s.
                If (TX.SymbolRate / 1000) > 1000 Then
                    ' Example: 2500000 symbols per second gives 2500 ks/s, which is above 1000, so
                    ' it prints "2.500 Ms/s".
                    SimFile.Add("   Symbol Rate                      =   " & (TX.SymbolRate / 1000000).ToString("#######0.000 Ms/s", culture_enUS).PadRight(20))
                Else
                    ' Example: 64000 symbols per second prints "64.00 ks/s".
                    SimFile.Add("   Symbol Rate                      =   " & (TX.SymbolRate / 1000).ToString("#######0.00 ks/s", culture_enUS).PadRight(20))
                End If


                ' The carrier leakage line is written only for interfering transmitters.
                If TX.isVictim = False Then SimFile.Add("   Unsup. Carrier Comp. (Leakage)   =   " & TX.ModulationObj.CarrierLeveldB.ToString("##0.00 dBc", culture_enUS).PadRight(20))

            ' The bi-phase block prints index, carrier and data losses, then the symbol rate.
            Case "BI-PHASE"

                ' The modulation index is printed in radians peak with two decimals.
                SimFile.Add("   Modulation index                 =   " & TX.ModulationObj.ModulationIndex.ToString("0.00 rad-pk", culture_enUS).PadRight(20))
                ' CarrierLeveldB is negated so the level prints as a positive loss. Example: -3.5
                ' prints "3.50 dB".
                SimFile.Add("   Carrier Suppression Loss         =   " & (-TX.ModulationObj.CarrierLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))
                ' DataLeveldB is negated the same way to give the TM modulation loss.
                SimFile.Add("   TM Modulation Loss               =   " & (-TX.ModulationObj.DataLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))
                ' The symbol rate switches units at the same 1000 ks/s threshold as for the PSK
                ' schemes.
                If (TX.SymbolRate / 1000) > 1000 Then
                    SimFile.Add("   Symbol Rate                      =   " & (TX.SymbolRate / 1000000).ToString("#######0.000 Ms/s", culture_enUS).PadRight(20))
                Else
                    SimFile.Add("   Symbol Rate                      =   " & (TX.SymbolRate / 1000).ToString("#######0.00 ks/s", culture_enUS).PadRight(20))
                End If

            ' The subcarrier schemes print the bi-phase lines plus the subcarrier frequency.
            Case "Sinewave Subcarrier", "Squarewave Subcarrier"

                SimFile.Add("   Modulation index                 =   " & TX.ModulationObj.ModulationIndex.ToString("0.00 rad-pk", culture_enUS).PadRight(20))
                SimFile.Add("   Carrier Suppression Loss         =   " & (-TX.ModulationObj.CarrierLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))
                SimFile.Add("   TM Modulation Loss               =   " & (-TX.ModulationObj.DataLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))
                ' SubcarrierFrequency is stored in Hz and printed in kHz. Example: 8000 prints
                ' "8.00 kHz".
                SimFile.Add("   Subcarrier frequency             =   " & (TX.ModulationObj.SubcarrierFrequency / 1000).ToString("#######0.00 kHz", culture_enUS).PadRight(20))
                If (TX.SymbolRate / 1000) > 1000 Then
                    SimFile.Add("   Symbol Rate                      =   " & (TX.SymbolRate / 1000000).ToString("#######0.000 Ms/s", culture_enUS).PadRight(20))
                Else
                    SimFile.Add("   Symbol Rate                      =   " & (TX.SymbolRate / 1000).ToString("#######0.00 ks/s", culture_enUS).PadRight(20))
                End If


            ' Spread spectrum prints chip rate, despreading loss and processing gain instead of a
            ' symbol rate.
            Case "Spread Spectrum"

                SimFile.Add("   Modulation index                 =   " & TX.ModulationObj.ModulationIndex.ToString("0.00 rad-pk", culture_enUS).PadRight(20))
                SimFile.Add("   Carrier Suppression Loss         =   " & (-TX.ModulationObj.CarrierLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))
                SimFile.Add("   TM Modulation Loss               =   " & (-TX.ModulationObj.DataLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))
                ' The chip rate is printed as stored, with no unit conversion, unlike the symbol
                ' rate.
                SimFile.Add("   Chip Rate                        =   " & TX.ModulationObj.SpreadSpectrumChipRate.ToString("#0.00 Mch/s", culture_enUS).PadRight(20))
                ' Despreading loss and processing gain are printed as stored, in dB.
                SimFile.Add("   Despreading Loss                 =   " & TX.ModulationObj.DespreadingLoss.ToString("##0.00 dB", culture_enUS).PadRight(20))
                SimFile.Add("   Processing Gain                  =   " & TX.ModulationObj.ProcessingGain.ToString("##0.00 dB", culture_enUS).PadRight(20))

            ' The ranging signal prints index and the two losses, with no rate.
            Case "Ranging Signal"

                SimFile.Add("   Modulation index                 =   " & TX.ModulationObj.ModulationIndex.ToString("0.00 rad-pk", culture_enUS).PadRight(20))
                SimFile.Add("   Carrier Suppression Loss         =   " & (-TX.ModulationObj.CarrierLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))
                SimFile.Add("   Modulation Loss                  =   " & (-TX.ModulationObj.DataLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))

            ' The hybrid ranging block adds tone and code details to the ranging lines.
            Case "Hybrid Ranging Signal"

                SimFile.Add("   Modulation index                 =   " & TX.ModulationObj.ModulationIndex.ToString("0.00 rad-pk", culture_enUS).PadRight(20))
                ' The tone frequency is printed as stored, in Hz.
                SimFile.Add("   Tone frequency                   =   " & TX.ModulationObj.SubcarrierFrequency.ToString("###########0.00 Hz", culture_enUS).PadRight(20))
                ' RNGModIndex is the tone modulation index, in radians peak.
                SimFile.Add("   Tone Modulation Index            =   " & TX.ModulationObj.RNGModIndex.ToString("0.00 rad-pk", culture_enUS).PadRight(20))
                SimFile.Add("   Carrier Suppression Loss         =   " & (-TX.ModulationObj.CarrierLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))
                SimFile.Add("   Modulation Loss                  =   " & (-TX.ModulationObj.DataLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))
                ' The tone and code levels are negated into positive losses, as the carrier and
                ' data levels are.
                SimFile.Add("   Tone Loss                        =   " & (-TX.ModulationObj.ToneLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))
                SimFile.Add("   Code Loss                        =   " & (-TX.ModulationObj.CodeLeveldB).ToString("##0.00 dB", culture_enUS).PadRight(20))


        End Select


    End Sub

    ''' <summary>
    ''' Builds the criterion table for one statistics object, which may be single-link, aggregated
    ''' or subset. The table is followed, when data exists, by the density and probability table and
    ''' the margin and excess table.
    ''' </summary>
    Private Sub AddCriterionStats(ByVal SimulationObj As SimulationCls, ByVal ResultsStatisticsObj As ResultsStatisticsCls, ByRef SimFile As List(Of String))

        ' Sixteen report rows are used, indexes 0 to 15, and all of them are printed below. A row
        ' left unset by the chosen layout is Nothing and comes out as a blank line.
        Dim SimFileInterf(15) As String

        ' Each array holds four criteria in the column order of the header built below. Index 0 is
        ' No/Io, 1 is C/I, 2 is Es/(No+Io) and 3 is Ca/(N+I).
        Dim PER_ProbInterfCrit(3) As Double
        ' All these arrays hold values per criterion, indexed in the same four-column order.
        Dim PER_ProbInterfCrit_simtime(3) As Double
        Dim ProbInterfIo_Crit(3) As Double
        Dim NumberEvents(3) As Integer
        Dim TimeInterfEvent(3) As Double
        Dim TimeShortestBurst(3) As Double
        Dim TimeLongestBurst(3) As Double
        Dim TimeAverageBurst(3) As Double
        Dim NumberGaps(3) As Integer
        Dim TimeShortestGap(3) As Double
        Dim TimeLongestGap(3) As Double
        Dim TimeAverageGap(3) As Double


        ' All four indexes are filled whatever layout is used, so the layouts below only choose
        ' which indexes to print.
        For i As Integer = 0 To 3

            ' Share of contact time, in percent, with the criterion not met. The guard makes a
            ' link with no contact steps report 0 instead of dividing by zero. Example: 30 events
            ' over 600 contact steps gives 5.
            If ResultsStatisticsObj.VTVRContact <> 0 Then PER_ProbInterfCrit(i) = ResultsStatisticsObj.TotalEvents(i) / ResultsStatisticsObj.VTVRContact * 100 Else PER_ProbInterfCrit(i) = 0
            ' Same count taken against all simulation steps, in percent. Example: 30 events over
            ' 1200 steps gives 2.5.
            PER_ProbInterfCrit_simtime(i) = ResultsStatisticsObj.TotalEvents(i) / SimulationObj.NumberOfStep * 100

            ' The minimum margin is negated so that a positive value reads as how far the
            ' criterion was exceeded. A margin of -3.2 dB prints as 3.20.
            ProbInterfIo_Crit(i) = -ResultsStatisticsObj.MarginMin(i)
            ' NumberOfBurst is the count of separate runs of steps in which the criterion was not
            ' met.
            NumberEvents(i) = ResultsStatisticsObj.NumberOfBurst(i)
            ' Total event time is the event step count times the step length. Example: 30 steps at
            ' 10 s gives 300 s.
            TimeInterfEvent(i) = ResultsStatisticsObj.TotalEvents(i) * SimulationObj.SimulationStep

            ' The shortest and longest bursts are stored as step counts and converted to seconds
            ' here.
            TimeShortestBurst(i) = ResultsStatisticsObj.MinLengthBurst(i) * SimulationObj.SimulationStep
            TimeLongestBurst(i) = ResultsStatisticsObj.MaxLengthBurst(i) * SimulationObj.SimulationStep
            ' Average burst length is the total event steps divided by the number of bursts,
            ' converted to seconds. Example: 50 steps in 5 bursts at a 10 s step gives 100 s. With
            ' no bursts it falls back to the total, which is 0 when there were no events.
            If ResultsStatisticsObj.NumberOfBurst(i) <> 0 Then TimeAverageBurst(i) = ResultsStatisticsObj.TotalEvents(i) / ResultsStatisticsObj.NumberOfBurst(i) * SimulationObj.SimulationStep Else TimeAverageBurst(i) = ResultsStatisticsObj.TotalEvents(i) * SimulationObj.SimulationStep

            ' NumberOfGaps counts the runs of steps in which the criterion was met.
            NumberGaps(i) = ResultsStatisticsObj.NumberOfGaps(i)
            ' Gap lengths are converted from steps to seconds the same way as bursts.
            TimeShortestGap(i) = ResultsStatisticsObj.MinLengthGap(i) * SimulationObj.SimulationStep
            TimeLongestGap(i) = ResultsStatisticsObj.MaxLengthGap(i) * SimulationObj.SimulationStep
            ' The same averaging is applied to the gaps between events, using TotalGaps and
            ' NumberOfGaps.
            If ResultsStatisticsObj.NumberOfGaps(i) <> 0 Then TimeAverageGap(i) = ResultsStatisticsObj.TotalGaps(i) / ResultsStatisticsObj.NumberOfGaps(i) * SimulationObj.SimulationStep Else TimeAverageGap(i) = ResultsStatisticsObj.TotalGaps(i) * SimulationObj.SimulationStep

        Next

        ' By default durations print as whole seconds followed by two spaces.
        Dim longerformat As String = "#######0  "

        ' For time steps under one second, durations get four decimals so short events don't round
        ' to 0. Example: 3 steps of 0.5 s print as "1.5000", where the whole-second format would
        ' print "2".
        If SimulationObj.SimulationStep < 1 Then longerformat = "##0.0000  "

        ' The layout depends on the victim receiver type. A type with no Case leaves all sixteen
        ' rows as Nothing.
        Select Case SimulationObj.SystemObj.VTVRLink.Receiver.PlayerType

            ' This group matches the receiver types that GetTransmAndVisibStats prints with
            ' aligned columns.
            Case "SAT", "ES", "EXT", "AIRPLANE", "GSO"

                ' Rows 0 and 1 start as 40 spaces, the width of the labels, so the column headers
                ' and dashes sit above the values.
                SimFileInterf(0) = "                                        "
                SimFileInterf(1) = "                                        "
                ' Each label is 40 characters wide, so the value columns start at the same place
                ' on every row.
                SimFileInterf(2) = " Objective Criterion               [dB] "

                ' CT and ST in these labels refer to contact time and simulation time, which match
                ' the two percentage arrays.
                SimFileInterf(3) = " Objective Criterion not met wrt CT [%] "
                SimFileInterf(4) = " Objective Criterion not met wrt ST [%] "
                SimFileInterf(5) = " Maximum criterion excess          [dB] "
                ' Row 6 stays empty in this layout and separates the summary rows from the event
                ' rows.
                SimFileInterf(6) = ""

                ' Rows 7 to 11 describe the events with the criterion not met.
                SimFileInterf(7) = " Number of events with criteria not met "
                SimFileInterf(8) = " Total duration of events           [s] "
                SimFileInterf(9) = " Shortest event duration            [s] "
                SimFileInterf(10) = " Longest event duration             [s] "
                SimFileInterf(11) = " Average duration of events         [s] "
                SimFileInterf(12) = ""

                ' Rows 13 to 15 describe the gaps between events, with no average gap row in this
                ' layout.
                SimFileInterf(13) = " Number of events with criteria met     "
                SimFileInterf(14) = " Shortest event duration            [s] "
                SimFileInterf(15) = " Longest event duration             [s] "


                ' There are three mutually exclusive layouts. Non-IFIC links with modulation get
                ' all four criteria columns. Carrier-only links get only columns 0 and 3. IFIC
                ' victims get only column 0.
                If ResultsStatisticsObj.isIFICVictim = False And SimulationObj.SystemObj.VTVRLink.isCarrierOnly = False Then

                    ' Each pass appends one ten-column cell to every row, so the columns build up
                    ' left to right in index order.
                    For i As Integer = 0 To 3

                        ' Each header cell is padded to ten characters. " Ca/(N+I)" is nine, so it
                        ' gets one leading space.
                        If i = 0 Then SimFileInterf(0) = SimFileInterf(0) & "   No/Io  ".PadLeft(10)
                        If i = 1 Then SimFileInterf(0) = SimFileInterf(0) & "    C/I   ".PadLeft(10)
                        If i = 2 Then SimFileInterf(0) = SimFileInterf(0) & "Es/(No+Io)".PadLeft(10)
                        If i = 3 Then SimFileInterf(0) = SimFileInterf(0) & " Ca/(N+I)".PadLeft(10)

                        ' Each column gets ten dashes under its header.
                        SimFileInterf(1) = SimFileInterf(1) & "----------"

                        ' The criterion thresholds come from SystemObj, one per column.
                        If i = 0 Then SimFileInterf(2) = SimFileInterf(2) & SimulationObj.SystemObj.NoverICrit.ToString("##0.00  ", culture_enUS).PadLeft(10)
                        If i = 1 Then SimFileInterf(2) = SimFileInterf(2) & SimulationObj.SystemObj.DoverICrit.ToString("##0.00  ", culture_enUS).PadLeft(10)
                        If i = 2 Then SimFileInterf(2) = SimFileInterf(2) & SimulationObj.SystemObj.EboverNoIoCrit.ToString("##0.00  ", culture_enUS).PadLeft(10)
                        ' The Ca/(N+I) threshold format starts with a space and allows four
                        ' integer digits.
                        If i = 3 Then SimFileInterf(2) = SimFileInterf(2) & SimulationObj.SystemObj.CoverNICrit.ToString(" ###0.00  ", culture_enUS).PadLeft(10)

                        ' The percentages are already multiplied by 100 and the format has no
                        ' percent sign, so no further scaling occurs. Example: 5 prints " 5.0000".
                        SimFileInterf(3) = SimFileInterf(3) & PER_ProbInterfCrit(i).ToString(" ##0.0000", culture_enUS).PadLeft(10)
                        SimFileInterf(4) = SimFileInterf(4) & PER_ProbInterfCrit_simtime(i).ToString(" ##0.0000", culture_enUS).PadLeft(10)
                        ' The maximum excess is the negated minimum margin computed above.
                        SimFileInterf(5) = SimFileInterf(5) & ProbInterfIo_Crit(i).ToString("##0.00  ", culture_enUS).PadLeft(10)
                        ' Event counts print as whole numbers followed by two spaces.
                        SimFileInterf(7) = SimFileInterf(7) & NumberEvents(i).ToString("#######0  ", culture_enUS).PadLeft(10)
                        ' The duration rows use longerformat, which depends on the step length.
                        SimFileInterf(8) = SimFileInterf(8) & TimeInterfEvent(i).ToString(longerformat, culture_enUS).PadLeft(10)
                        SimFileInterf(9) = SimFileInterf(9) & TimeShortestBurst(i).ToString(longerformat, culture_enUS).PadLeft(10)
                        SimFileInterf(10) = SimFileInterf(10) & TimeLongestBurst(i).ToString(longerformat, culture_enUS).PadLeft(10)
                        SimFileInterf(11) = SimFileInterf(11) & TimeAverageBurst(i).ToString(longerformat, culture_enUS).PadLeft(10)
                        ' Gap counts use the same integer format as the event counts.
                        SimFileInterf(13) = SimFileInterf(13) & NumberGaps(i).ToString("#######0  ", culture_enUS).PadLeft(10)
                        SimFileInterf(14) = SimFileInterf(14) & TimeShortestGap(i).ToString(longerformat, culture_enUS).PadLeft(10)
                        SimFileInterf(15) = SimFileInterf(15) & TimeLongestGap(i).ToString(longerformat, culture_enUS).PadLeft(10)

                    Next

                    ' Jumps past the other layouts to the shared output loop.
                    GoTo skip_outputing_at_this_stage

                End If

                ' Carrier-only links have no data criteria, so only No/Io (index 0) and Ca/(N+I)
                ' (index 3) are shown.
                If ResultsStatisticsObj.isIFICVictim = False And SimulationObj.SystemObj.VTVRLink.isCarrierOnly = True Then

                    ' Only columns 0 and 3 are written, each padded to ten characters as in the
                    ' full layout.
                    SimFileInterf(0) = SimFileInterf(0) & "   No/Io  ".PadLeft(10) & " Ca/(N+I)".PadLeft(10)
                    ' A single run of 23 dashes spans both columns.
                    SimFileInterf(1) = SimFileInterf(1) & "-----------------------"
                    ' The No/Io and Ca/(N+I) thresholds share the "##0.00  " format here.
                    SimFileInterf(2) = SimFileInterf(2) & SimulationObj.SystemObj.NoverICrit.ToString("##0.00  ", culture_enUS).PadLeft(10) & SimulationObj.SystemObj.CoverNICrit.ToString("##0.00  ", culture_enUS).PadLeft(10)

                    ' The percentages for indexes 0 and 3 are placed side by side.
                    SimFileInterf(3) = SimFileInterf(3) & PER_ProbInterfCrit(0).ToString(" ##0.0000", culture_enUS).PadLeft(10) & PER_ProbInterfCrit(3).ToString(" ##0.0000", culture_enUS).PadLeft(10)
                    SimFileInterf(4) = SimFileInterf(4) & PER_ProbInterfCrit_simtime(0).ToString(" ##0.0000", culture_enUS).PadLeft(10) & PER_ProbInterfCrit_simtime(3).ToString(" ##0.0000", culture_enUS).PadLeft(10)
                    SimFileInterf(5) = SimFileInterf(5) & ProbInterfIo_Crit(0).ToString("##0.00  ", culture_enUS).PadLeft(10) & ProbInterfIo_Crit(3).ToString("##0.00  ", culture_enUS).PadLeft(10)

                    SimFileInterf(7) = SimFileInterf(7) & NumberEvents(0).ToString("#######0  ", culture_enUS).PadLeft(10) & NumberEvents(3).ToString("#######0  ", culture_enUS).PadLeft(10)
                    ' Column 3 durations use the whole-second format rather than longerformat, so
                    ' with steps under one second only column 0 shows four decimals.
                    SimFileInterf(8) = SimFileInterf(8) & TimeInterfEvent(0).ToString(longerformat, culture_enUS).PadLeft(10) & TimeInterfEvent(3).ToString("#######0  ", culture_enUS).PadLeft(10)
                    SimFileInterf(9) = SimFileInterf(9) & TimeShortestBurst(0).ToString(longerformat, culture_enUS).PadLeft(10) & TimeShortestBurst(3).ToString("#######0  ", culture_enUS).PadLeft(10)
                    SimFileInterf(10) = SimFileInterf(10) & TimeLongestBurst(0).ToString(longerformat, culture_enUS).PadLeft(10) & TimeLongestBurst(3).ToString("#######0  ", culture_enUS).PadLeft(10)
                    SimFileInterf(11) = SimFileInterf(11) & TimeAverageBurst(0).ToString(longerformat, culture_enUS).PadLeft(10) & TimeAverageBurst(3).ToString("#######0  ", culture_enUS).PadLeft(10)

                    ' Gap rows follow the same two-column pattern as the event rows.
                    SimFileInterf(13) = SimFileInterf(13) & NumberGaps(0).ToString("#######0  ", culture_enUS).PadLeft(10) & NumberGaps(3).ToString("#######0  ", culture_enUS).PadLeft(10)
                    SimFileInterf(14) = SimFileInterf(14) & TimeShortestGap(0).ToString(longerformat, culture_enUS).PadLeft(10) & TimeShortestGap(3).ToString("#######0  ", culture_enUS).PadLeft(10)
                    SimFileInterf(15) = SimFileInterf(15) & TimeLongestGap(0).ToString(longerformat, culture_enUS).PadLeft(10) & TimeLongestGap(3).ToString("#######0  ", culture_enUS).PadLeft(10)

                    ' The layout conditions exclude each other, so this jump only skips the
                    ' remaining tests and leaves the rows unchanged.
                    GoTo skip_outputing_at_this_stage

                End If

                ' IFIC victims are assessed on No/Io alone.
                If ResultsStatisticsObj.isIFICVictim = True Then

                    ' The IFIC layout writes a single No/Io column.
                    SimFileInterf(0) = SimFileInterf(0) & "   No/Io  ".PadLeft(10)
                    SimFileInterf(1) = SimFileInterf(1) & "--------------"
                    SimFileInterf(2) = SimFileInterf(2) & SimulationObj.SystemObj.NoverICrit.ToString("##0.00  ", culture_enUS).PadLeft(10)
                    ' These formats end in two spaces and have no leading space, unlike the full
                    ' layout's percentage format.
                    SimFileInterf(3) = SimFileInterf(3) & PER_ProbInterfCrit(0).ToString("##0.0000  ", culture_enUS).PadLeft(10)
                    SimFileInterf(4) = SimFileInterf(4) & PER_ProbInterfCrit_simtime(0).ToString("##0.0000  ", culture_enUS).PadLeft(10)
                    SimFileInterf(5) = SimFileInterf(5) & ProbInterfIo_Crit(0).ToString("##0.00    ", culture_enUS).PadLeft(10)
                    SimFileInterf(7) = SimFileInterf(7) & NumberEvents(0).ToString("#######0  ", culture_enUS).PadLeft(10)
                    SimFileInterf(8) = SimFileInterf(8) & TimeInterfEvent(0).ToString(longerformat, culture_enUS).PadLeft(10)
                    SimFileInterf(9) = SimFileInterf(9) & TimeShortestBurst(0).ToString(longerformat, culture_enUS).PadLeft(10)
                    SimFileInterf(10) = SimFileInterf(10) & TimeLongestBurst(0).ToString(longerformat, culture_enUS).PadLeft(10)
                    SimFileInterf(11) = SimFileInterf(11) & TimeAverageBurst(0).ToString(longerformat, culture_enUS).PadLeft(10)
                    SimFileInterf(13) = SimFileInterf(13) & NumberGaps(0).ToString("#######0  ", culture_enUS).PadLeft(10)
                    SimFileInterf(14) = SimFileInterf(14) & TimeShortestGap(0).ToString(longerformat, culture_enUS).PadLeft(10)
                    SimFileInterf(15) = SimFileInterf(15) & TimeLongestGap(0).ToString(longerformat, culture_enUS).PadLeft(10)

                    ' After the IFIC rows, control goes to the shared output loop.
                    GoTo skip_outputing_at_this_stage

                End If

            ' Passive sensor, FSS, radar and airborne victims report only criterion 0. They use a
            ' different row order, with event counts from row 6 and an average gap row at 15.
            Case "PS"

                ' The Io criterion is the same IoCrit + ReferenceBW - 30 sum used for the
                ' objective criterion in PrintAssessment.
                Dim IoTot As Double = SimulationObj.SystemObj.IoCrit + SimulationObj.SystemObj.ReferenceBW - 30

                SimFileInterf(0) = "                                        "
                SimFileInterf(1) = "                                        "
                ' Row 2 holds the label, the bracketed unit padded left to 12, then the criterion
                ' value padded to ten.
                SimFileInterf(2) = " Interference Criterion Io " & getIoRefBWUnitMeasure_bracket(SimulationObj.SystemObj.ReferenceBW).PadLeft(12) & " " & IoTot.ToString("##0.00  ", culture_enUS).PadLeft(10)

                ' Rows 3 and 4 hold the contact-time percentage and the maximum deviation. The
                ' simulation-time percentage is not shown in this layout.
                SimFileInterf(3) = " Interference Criterion not met     [%] "
                SimFileInterf(4) = " Maximum deviation from criterion  [dB] "
                SimFileInterf(5) = ""
                SimFileInterf(6) = " Number of Interference events          "
                SimFileInterf(7) = " Total duration of events         [min] "
                SimFileInterf(8) = " Shortest event duration          [min] "
                SimFileInterf(9) = " Longest event duration           [min] "
                SimFileInterf(10) = " Average duration of events       [min] "
                SimFileInterf(11) = ""
                SimFileInterf(12) = " Number of interference free events     "
                SimFileInterf(13) = " Shortest event duration          [min] "
                SimFileInterf(14) = " Longest event duration           [min] "
                SimFileInterf(15) = " Average event duration           [min] "


                ' Values in this layout are padded left to 14 characters instead of 10.
                SimFileInterf(3) = SimFileInterf(3) & PER_ProbInterfCrit(0).ToString("##0.0000", culture_enUS).PadLeft(14)
                ' The maximum deviation is the same negated minimum margin shown as the maximum
                ' excess in the other layout.
                SimFileInterf(4) = SimFileInterf(4) & ProbInterfIo_Crit(0).ToString("##0.00  ", culture_enUS).PadLeft(14)
                ' The event count goes in row 6 here, one row earlier than in the satellite
                ' layout.
                SimFileInterf(6) = SimFileInterf(6) & NumberEvents(0).ToString("#######0  ", culture_enUS).PadLeft(14)
                ' Passive sensor durations are divided by 60 and printed in minutes. The FSS,
                ' radar and airborne layouts print the same values in seconds.
                SimFileInterf(7) = SimFileInterf(7) & (TimeInterfEvent(0) / 60).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(8) = SimFileInterf(8) & (TimeShortestBurst(0) / 60).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(9) = SimFileInterf(9) & (TimeLongestBurst(0) / 60).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(10) = SimFileInterf(10) & (TimeAverageBurst(0) / 60).ToString("#####0.0000  ", culture_enUS).PadLeft(14)

                ' Three spaces follow the gap count in this row only.
                SimFileInterf(12) = SimFileInterf(12) & NumberGaps(0).ToString("#######0  ", culture_enUS).PadLeft(14) & "   "
                SimFileInterf(13) = SimFileInterf(13) & (TimeShortestGap(0) / 60).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(14) = SimFileInterf(14) & (TimeLongestGap(0) / 60).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                ' Row 15 holds the average gap, which the satellite layout does not print.
                ' Example: 40 gap steps in 4 gaps at 10 s gives 100 s, printed as 1.6667.
                SimFileInterf(15) = SimFileInterf(15) & (TimeAverageGap(0) / 60).ToString("#####0.0000  ", culture_enUS).PadLeft(14)


            ' The FSS layout has the same rows as the passive sensor but keeps durations in
            ' seconds.
            Case "FSS"

                ' The same Io sum is computed again in each Case.
                Dim IoTot As Double = SimulationObj.SystemObj.IoCrit + SimulationObj.SystemObj.ReferenceBW - 30

                SimFileInterf(0) = "                                        "
                SimFileInterf(1) = "                                        "
                SimFileInterf(2) = " Interference Criterion Io " & getIoRefBWUnitMeasure_bracket(SimulationObj.SystemObj.ReferenceBW).PadLeft(12) & " " & IoTot.ToString("##0.00  ", culture_enUS).PadLeft(10)
                SimFileInterf(3) = " Interference Criterion not met     [%] "
                SimFileInterf(4) = " Maximum deviation from criterion  [dB] "
                SimFileInterf(5) = ""
                SimFileInterf(6) = " Number of Interference events          "
                SimFileInterf(7) = " Total duration of events           [s] "
                SimFileInterf(8) = " Shortest event duration            [s] "
                SimFileInterf(9) = " Longest event duration             [s] "
                SimFileInterf(10) = " Average duration of events         [s] "
                SimFileInterf(11) = ""
                SimFileInterf(12) = " Number of interference free events     "
                SimFileInterf(13) = " Shortest event duration            [s] "
                SimFileInterf(14) = " Longest event duration             [s] "
                SimFileInterf(15) = " Average event duration             [s] "


                SimFileInterf(3) = SimFileInterf(3) & PER_ProbInterfCrit(0).ToString("##0.0000", culture_enUS).PadLeft(14)
                SimFileInterf(4) = SimFileInterf(4) & ProbInterfIo_Crit(0).ToString("##0.00  ", culture_enUS).PadLeft(14)
                SimFileInterf(6) = SimFileInterf(6) & NumberEvents(0).ToString("#######0  ", culture_enUS).PadLeft(14)
                ' Durations are not divided by 60 here, so they print in seconds with four
                ' decimals.
                SimFileInterf(7) = SimFileInterf(7) & TimeInterfEvent(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(8) = SimFileInterf(8) & TimeShortestBurst(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(9) = SimFileInterf(9) & TimeLongestBurst(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(10) = SimFileInterf(10) & TimeAverageBurst(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)

                ' Gap rows use the same 14-column padding as the event rows.
                SimFileInterf(12) = SimFileInterf(12) & NumberGaps(0).ToString("#######0  ", culture_enUS).PadLeft(14) & "   "
                SimFileInterf(13) = SimFileInterf(13) & TimeShortestGap(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(14) = SimFileInterf(14) & TimeLongestGap(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(15) = SimFileInterf(15) & TimeAverageGap(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)

            ' The radar layout has the same content as the FSS layout.
            Case "RADAR"

                ' The Io sum and row layout repeat the FSS case exactly.
                Dim IoTot As Double = SimulationObj.SystemObj.IoCrit + SimulationObj.SystemObj.ReferenceBW - 30

                SimFileInterf(0) = "                                        "
                SimFileInterf(1) = "                                        "
                SimFileInterf(2) = " Interference Criterion Io " & getIoRefBWUnitMeasure_bracket(SimulationObj.SystemObj.ReferenceBW).PadLeft(12) & " " & IoTot.ToString("##0.00  ", culture_enUS).PadLeft(10)
                SimFileInterf(3) = " Interference Criterion not met     [%] "
                SimFileInterf(4) = " Maximum deviation from criterion  [dB] "
                SimFileInterf(5) = ""
                SimFileInterf(6) = " Number of Interference events          "
                SimFileInterf(7) = " Total duration of events           [s] "
                SimFileInterf(8) = " Shortest event duration            [s] "
                SimFileInterf(9) = " Longest event duration             [s] "
                SimFileInterf(10) = " Average duration of events         [s] "
                SimFileInterf(11) = ""
                SimFileInterf(12) = " Number of interference free events     "
                SimFileInterf(13) = " Shortest event duration            [s] "
                SimFileInterf(14) = " Longest event duration             [s] "
                SimFileInterf(15) = " Average event duration             [s] "


                SimFileInterf(3) = SimFileInterf(3) & PER_ProbInterfCrit(0).ToString("##0.0000", culture_enUS).PadLeft(14)
                SimFileInterf(4) = SimFileInterf(4) & ProbInterfIo_Crit(0).ToString("##0.00  ", culture_enUS).PadLeft(14)
                SimFileInterf(6) = SimFileInterf(6) & NumberEvents(0).ToString("#######0  ", culture_enUS).PadLeft(14)
                SimFileInterf(7) = SimFileInterf(7) & TimeInterfEvent(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(8) = SimFileInterf(8) & TimeShortestBurst(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(9) = SimFileInterf(9) & TimeLongestBurst(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(10) = SimFileInterf(10) & TimeAverageBurst(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)

                SimFileInterf(12) = SimFileInterf(12) & NumberGaps(0).ToString("#######0  ", culture_enUS).PadLeft(14) & "   "
                SimFileInterf(13) = SimFileInterf(13) & TimeShortestGap(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(14) = SimFileInterf(14) & TimeLongestGap(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(15) = SimFileInterf(15) & TimeAverageGap(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)

            ' The airborne layout matches the FSS and radar layouts.
            Case "AIRBORNE"


                ' The same IoCrit + ReferenceBW - 30 sum gives the airborne criterion.
                Dim IoTot As Double = SimulationObj.SystemObj.IoCrit + SimulationObj.SystemObj.ReferenceBW - 30

                SimFileInterf(0) = "                                        "
                SimFileInterf(1) = "                                        "
                SimFileInterf(2) = " Interference Criterion Io " & getIoRefBWUnitMeasure_bracket(SimulationObj.SystemObj.ReferenceBW).PadLeft(12) & " " & IoTot.ToString("##0.00  ", culture_enUS).PadLeft(10)
                SimFileInterf(3) = " Interference Criterion not met     [%] "
                SimFileInterf(4) = " Maximum deviation from criterion  [dB] "
                SimFileInterf(5) = ""
                SimFileInterf(6) = " Number of Interference events          "
                SimFileInterf(7) = " Total duration of events           [s] "
                SimFileInterf(8) = " Shortest event duration            [s] "
                SimFileInterf(9) = " Longest event duration             [s] "
                SimFileInterf(10) = " Average duration of events         [s] "
                SimFileInterf(11) = ""
                SimFileInterf(12) = " Number of interference free events     "
                SimFileInterf(13) = " Shortest event duration            [s] "
                SimFileInterf(14) = " Longest event duration             [s] "
                SimFileInterf(15) = " Average event duration             [s] "

                SimFileInterf(3) = SimFileInterf(3) & PER_ProbInterfCrit(0).ToString("##0.0000", culture_enUS).PadLeft(14)
                SimFileInterf(4) = SimFileInterf(4) & ProbInterfIo_Crit(0).ToString("##0.00  ", culture_enUS).PadLeft(14)
                SimFileInterf(6) = SimFileInterf(6) & NumberEvents(0).ToString("#######0  ", culture_enUS).PadLeft(14)
                SimFileInterf(7) = SimFileInterf(7) & TimeInterfEvent(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(8) = SimFileInterf(8) & TimeShortestBurst(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(9) = SimFileInterf(9) & TimeLongestBurst(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(10) = SimFileInterf(10) & TimeAverageBurst(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)

                SimFileInterf(12) = SimFileInterf(12) & NumberGaps(0).ToString("#######0  ", culture_enUS).PadLeft(14) & "   "
                SimFileInterf(13) = SimFileInterf(13) & TimeShortestGap(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(14) = SimFileInterf(14) & TimeLongestGap(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)
                SimFileInterf(15) = SimFileInterf(15) & TimeAverageGap(0).ToString("#####0.0000  ", culture_enUS).PadLeft(14)

        End Select
' This label is reached by one of the three jumps above or by falling out of the Select for the
' other layouts.
skip_outputing_at_this_stage:


        ' A blank line comes before the sixteen rows for every statistics object.
        SimFile.Add("")

        ' All sixteen rows are always printed, whichever layout filled them.
        For i As Integer = 0 To 15

            ' Rows left as Nothing add a Nothing entry, which joins with vbCrLf as an empty line
            ' when appended to the control.
            SimFile.Add(SimFileInterf(i))

        Next


        ' These values are reassigned for each criterion entry in the loop below.
        Dim I_DENSITY_VALUE As Double = 0
        Dim PROBABILITY_EXCEED As Double = 0

        ' '' check that at least one IO density margin is present at CT
        If SimulationObj.SimulationResults.IoCriterionList.Count = ResultsStatisticsObj.MarginIoCriteriaCT.Count And ResultsStatisticsObj.MarginIoCriteriaCT.Count > 0 Then

            ' I_DENSITY_TXT is reused in both loops below for each criterion's label.
            Dim I_DENSITY_TXT As String = ""
            Dim IOLINE As String = ""

            SimFile.Add("")

            Dim T1 As String = ""

            ' T1 heads the density and probability table that follows.
            T1 = "                     Interference Density    Probability"

            SimFile.Add(T1)


            ' This loop walks the same IoCriterionList printed in PrintAssessment.
            For i As Integer = 0 To SimulationObj.SimulationResults.IoCriterionList.Count - 1

                ' The label is taken from column 0 as text and padded to 20 in the output line.
                I_DENSITY_TXT = SimulationObj.SimulationResults.IoCriterionList.Item(i)(0)
                I_DENSITY_VALUE = getDBLfromTEXT(SimulationObj.SimulationResults.IoCriterionList.Item(i)(1))
                PROBABILITY_EXCEED = getDBLfromTEXT(SimulationObj.SimulationResults.IoCriterionList.Item(i)(2))

                ' Density and probability are parsed from text columns 1 and 2 of each criterion
                ' entry, and column 0 is the label. Each entry must hold at least three items.
                IOLINE = I_DENSITY_TXT.PadRight(20) & "   " & I_DENSITY_VALUE.ToString("###0.00 " & getIoRefBWUnitMeasure(SimulationObj.SystemObj.ReferenceBW), culture_enUS).PadRight(24) & "  " & PROBABILITY_EXCEED.ToString("##0.00### \%", culture_enUS).PadRight(11)

                ' Example: a label, a density of -150 and a probability of 0.5 print the label
                ' padded to 20, "-150.00" with the unit label, and "0.50 %".
                SimFile.Add(IOLINE)

            Next


            ' A blank line separates the density table from the margin and excess table.
            SimFile.Add("")

            ' The header names four columns: margin and excess against contact time, then against
            ' simulation time.
            Dim PRINT_TXT As String = "                     Margin wrt CT  Excess wrt CT   Margin wrt ST  Excess wrt ST"

            SimFile.Add(PRINT_TXT)

            ' MarginCT_prob holds the margin against simulation time, despite its name, matching
            ' the third header column.
            Dim MarginCT_dens As Double = 0
            Dim ExcessCT_dens As Double = 0
            Dim MarginCT_prob As Double = 0
            Dim ExcessCT_prob As Double = 0
            Dim IOLINE_TXT As String = ""

            ' This loop runs once per criterion. The MarginIoCriteriaCT and MarginIoCriteriaST
            ' entries are read by the same index i, in the order of IoCriterionList.
            For i As Integer = 0 To SimulationObj.SimulationResults.IoCriterionList.Count - 1

                ' The label from column 0 starts each margin and excess line.
                I_DENSITY_TXT = SimulationObj.SimulationResults.IoCriterionList.Item(i)(0)

                ' The Count check before this block covers MarginIoCriteriaCT only.
                ' MarginIoCriteriaST must also hold at least as many entries.
                MarginCT_dens = ResultsStatisticsObj.MarginIoCriteriaCT.Item(i)
                ' MarginIoCriteriaST supplies the margin against simulation time.
                MarginCT_prob = ResultsStatisticsObj.MarginIoCriteriaST.Item(i)


                ' The first criterion row reuses the main criterion-0 event shares. ExcessCT_dens
                ' holds the share of contact time and ExcessCT_prob the share of simulation time,
                ' matching the header columns.
                If i = 0 Then

                    ' The row-0 excess against contact time equals criterion 0's share of contact
                    ' steps.
                    ExcessCT_dens = PER_ProbInterfCrit(0)
                    ExcessCT_prob = PER_ProbInterfCrit_simtime(0)


                End If


                ' The second criterion row takes its excess from AdditionalCritEvent. It uses the
                ' same percent scaling against contact steps and against all steps.
                If i = 1 Then

                    ' Example: 24 additional criterion events out of 1200 steps gives 2.
                    ExcessCT_prob = ResultsStatisticsObj.AdditionalCritEvent / SimulationObj.NumberOfStep * 100
                    ' When VTVRContact is 0 this value is not recomputed, so the row-0 figure
                    ' carries over. Rows from index 2 on keep the row-1 excess values, since
                    ' neither If applies to them.
                    If ResultsStatisticsObj.VTVRContact <> 0 Then ExcessCT_dens = (ResultsStatisticsObj.AdditionalCritEvent / ResultsStatisticsObj.VTVRContact * 100)

                End If

                ' Each line starts with the label padded to 20 and one space.
                IOLINE_TXT = I_DENSITY_TXT.PadRight(20) & " "



                ' A margin equal to -1000000 is printed as N/A instead of a number.
                If MarginCT_dens <> -1000000 Then IOLINE_TXT = IOLINE_TXT & "  " & MarginCT_dens.ToString("##0.00 dB", culture_enUS).PadLeft(9) & "  "
                ' The N/A text is 14 characters wide, the same as the margin cell it replaces: two
                ' spaces, a value padded to nine, and two spaces.
                If MarginCT_dens = -1000000 Then IOLINE_TXT = IOLINE_TXT & "      N/A     "


                ' The value is already multiplied by 100, so the escaped % only adds the sign. An
                ' unescaped % here would scale it by 100 a second time.
                IOLINE_TXT = IOLINE_TXT & "    " & ExcessCT_dens.ToString("##0.00## \%", culture_enUS).PadLeft(9) & "   "

                ' The simulation-time margin cell uses four leading spaces and a nine-character
                ' value.
                If MarginCT_prob <> -1000000 Then IOLINE_TXT = IOLINE_TXT & "    " & MarginCT_prob.ToString("##0.00 dB", culture_enUS).PadLeft(9) & "  "
                If MarginCT_prob = -1000000 Then IOLINE_TXT = IOLINE_TXT & "        N/A    "
                ' The simulation-time excess uses the same escaped percent sign and is already
                ' scaled to percent.
                IOLINE_TXT = IOLINE_TXT & "    " & ExcessCT_prob.ToString("##0.00## \%", culture_enUS).PadLeft(9) & "   "


                ' One line per criterion is added after the margin header.
                SimFile.Add(IOLINE_TXT)

            Next

        End If

        ' Two blank lines close every criterion block, whether or not the density tables were
        ' printed.
        SimFile.Add("")
        SimFile.Add("")

    End Sub

End Module
