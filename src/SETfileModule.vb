' Reads a comma-separated text file with a fixed line-by-line layout into an existing DataSet,
' then writes that DataSet out as XML beside the input file. ReadSETFile drives the work. It pulls
' one line at a time through ReadOneLineSETfile, which splits and tidies the fields, and copies
' chosen columns by position into row 0 of GeneralInfo, row 0 of VTVRLink, and one ITIRLink row
' per interferer. The Convert functions map the file's labels, dates and eccentricities to the
' values the DataSet uses. CheckUDAangle trims a user-defined pattern to its leading run of
' non-decreasing angles. Fields are found only by line order and column index, so every read must
' stay in sequence, including reads whose result is thrown away.
Imports System.IO

Module SETfileModule
    ''' <summary>
    ''' Expects ds to already hold row 0 in GeneralInfo and VTVRLink and exactly one row in
    ''' ITIRLink. On return, XMLFilePath holds the written file and OKflag tells whether the file
    ''' could be opened. Any column whose condition below is not met keeps the value it already had
    ''' in ds, so the result mixes file data with prior contents.
    ''' </summary>
    Public Sub ReadSETFile(ByRef ds As Data.DataSet, ByVal SETFilePath As String, ByRef XMLFilePath As String, ByRef OKflag As Boolean)
        Dim StreamReader As StreamReader
        Dim CurrentStringArray() As String
        Dim DRGenInfo, DRVTVR As System.Data.DataRow
        Dim InterferingLInkRow As Data.DataRow
        Dim CurrentITI, i As Integer
        Dim TXPlayerType As String
        Dim RxPlayerType As String
        Dim CThresholdSingle As Double
        Dim str As String
        Dim dbl As Double
        Dim angleString, GAINstring As String
        Dim AngleString672, GainString672 As String
        Dim s, s8 As String
        ' Set to False first, so a file that cannot be opened leaves the flag False and the method
        ' does nothing more.
        OKflag = False
        Dim ITIRARIBandwidth As Double
        Dim DefaultLeakage As String = "-30.0"
        ' The two rows are fetched before the file is probed, so a DataSet missing either table or
        ' its row 0 throws here, before OKflag can become True.
        DRGenInfo = ds.Tables("GeneralInfo").Rows(0)
        DRVTVR = ds.Tables("VTVRLink").Rows(0)
        ITIRARIBandwidth = 0
        Try
            ' Trial open that is closed at once. Any failure (missing file, no access) is
            ' swallowed and only turns OKflag False; no message is shown.
            StreamReader = New StreamReader(SETFilePath)
            StreamReader.Close()
            OKflag = True
        Catch ex As Exception
            OKflag = False
        End Try
        If OKflag Then
            ' Reopened for the real parse. The inner Try has only a Finally, so a parse error
            ' (short line, bad number, early end of file) closes the reader and propagates to the
            ' caller with OKflag still True and no XML written.
            StreamReader = New StreamReader(SETFilePath)
            Try
            ' The first two lines carry nothing used here. The third holds the TX type, RX type,
            ' modulation, TX ID and RX ID in columns 0 to 4.
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            TXPlayerType = ConvertSETType(CurrentStringArray(0))
            RxPlayerType = ConvertSETType(CurrentStringArray(1))
            ' An "Airborne Radar" transmitter converts to "NONE (Airborne)", so the receiver is
            ' forced to "AIRBORNE" whatever column 1 said.
            If TXPlayerType = "NONE (Airborne)" Then RxPlayerType = "AIRBORNE"
            DRVTVR("TXPlayerType") = TXPlayerType
            DRVTVR("RXPlayerType") = RxPlayerType
            ' For passive receivers the row's TX type is relabelled to a "NONE (...)" value, but
            ' the local TXPlayerType keeps the converted value, and the later SAT/ES checks use
            ' that local value.
            If RxPlayerType = "PS" Then DRVTVR("TXPlayerType") = "NONE (PS)"
            If RxPlayerType = "RADAR" Then DRVTVR("TXPlayerType") = "NONE (Radar)"
            If RxPlayerType = "FSS" Then DRVTVR("TXPlayerType") = "NONE (FSS)"
            DRVTVR("ModulationScheme") = ConvertSETModulationScheme(CurrentStringArray(2))
            DRVTVR("TXPlayerID") = Trim(CurrentStringArray(3))
            DRVTVR("RXPlayerID") = Trim(CurrentStringArray(4))
            ' External players get a file name built from the trimmed ID, e.g. ID " SC1 " becomes
            ' "SC1.OUT".
            If TXPlayerType = "EXT" Then DRVTVR("TXExternalFileName") = Trim(CurrentStringArray(3)) & ".OUT"
            If RxPlayerType = "EXT" Then DRVTVR("RXExternalFileName") = Trim(CurrentStringArray(4)) & ".OUT"
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            ' PS, RADAR and FSS receivers do not take a TX pattern from the file, so
            ' TXAntennaPattern keeps its earlier value for the later User-Design and S.672 checks.
            If RxPlayerType <> "PS" And RxPlayerType <> "RADAR" And RxPlayerType <> "FSS" Then DRVTVR("TXAntennaPattern") = ConvertOLDSETFILEAntennaType(CurrentStringArray(0))
            DRVTVR("RXAntennaPattern") = ConvertOLDSETFILEAntennaType(CurrentStringArray(1))
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            ' The sensor mode in column 0 of the sixth line is always converted, but it is stored
            ' only for a PS receiver.
            Dim xx As String = ConvertSETSensorMode(CurrentStringArray(0))
            If RxPlayerType = "PS" Then DRVTVR("SensorMode") = xx
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            ' Step is copied as text. Duration is divided by 24, so "48" is stored as 2. Column 2
            ' is not read.
            DRGenInfo("SimulationStep") = CurrentStringArray(0)
            DRGenInfo("SimulationDuration") = Double.Parse(CurrentStringArray(1), culture_enUS) / 24
            ' Reformatted to two decimals with the "####0.00" pattern, e.g. "-10.456" becomes
            ' "-10.46". Double.Parse throws on an empty field.
            DRGenInfo("Io") = Double.Parse(CurrentStringArray(3), culture_enUS).ToString("####0.00", culture_enUS)
            ' The four ratio columns are only read for non-PS receivers; a PS receiver keeps
            ' whatever values the row already had.
            If RxPlayerType <> "PS" Then
                DRGenInfo("NoverI") = Double.Parse(CurrentStringArray(4), culture_enUS).ToString("####0.00", culture_enUS)
                DRGenInfo("CoverI") = Double.Parse(CurrentStringArray(5), culture_enUS).ToString("####0.00", culture_enUS)
                DRGenInfo("EsoverNoIo") = Double.Parse(CurrentStringArray(6), culture_enUS).ToString("####0.00", culture_enUS)
                DRGenInfo("CoverNI") = Double.Parse(CurrentStringArray(7), culture_enUS).ToString("####0.00", culture_enUS)
            End If
            'here all DATA
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'it does nothing
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'it does nothing
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'it does nothing
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'TX data
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'TX data
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'TX data
            ' Of the three TX data lines, only the last is used. Frequency is copied for every
            ' receiver type; the other columns only when the receiver is not PS, and columns 8 and
            ' 9 are never read.
            DRVTVR("Frequency") = CurrentStringArray(0)
            If Not RxPlayerType = "PS" Then
                DRVTVR("SymbolRate") = (Double.Parse(CurrentStringArray(1), culture_enUS) * 1000).ToString(culture_enUS)
                DRVTVR("TXGainMaxdB") = CurrentStringArray(2)
                DRVTVR("TXDiameter") = CurrentStringArray(3)
                DRVTVR("TXEfficiency") = CurrentStringArray(4)
                DRVTVR("TXPower") = CurrentStringArray(5)
                DRVTVR("SubcarrierFrequency") = (Double.Parse(CurrentStringArray(6), culture_enUS) * 1000).ToString(culture_enUS)
                DRVTVR("ModulationIndex") = CurrentStringArray(7)
                DRVTVR("TXFeederLoss") = CurrentStringArray(10)
            End If
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'RX data
            ' Noise temperature, carrier-loop fields and TX environment attenuation are skipped
            ' for PS. Gain, diameter, efficiency and the data-loop fields are read for every type.
            If Not RxPlayerType = "PS" Then DRVTVR("NoiseTemp") = CurrentStringArray(0)
            DRVTVR("RXGainMaxdB") = CurrentStringArray(1)
            DRVTVR("RXDiameter") = CurrentStringArray(2)
            DRVTVR("RXEfficiency") = CurrentStringArray(3)
            If Not RxPlayerType = "PS" Then DRVTVR("BWCarrierLoop") = (Double.Parse(CurrentStringArray(4), culture_enUS) * 1000).ToString(culture_enUS)
            ' Data-loop bandwidth is scaled by 1000 here and can be doubled twice more below. For
            ' example, "0.5" gives 500, then 1000 if RX IFIC is on, then 2000 if the receiver is
            ' also RADAR, FSS or AIRBORNE.
            DRVTVR("BWDataLoop") = (Double.Parse(CurrentStringArray(5), culture_enUS) * 1000).ToString(culture_enUS)
            DRVTVR("TechDegDataLoop") = CurrentStringArray(6)
            If Not RxPlayerType = "PS" Then DRVTVR("TechDegCarrierLoop") = CurrentStringArray(7)
            If Not RxPlayerType = "PS" Then DRVTVR("TXEnvAttenuation") = CurrentStringArray(8)
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'TX orbit/position
            ' SAT takes orbital elements from columns 0-5, with eccentricity normalised by
            ' ConvertEccentricity. ES takes ground position from columns 6-9. Any other TX type
            ' consumes the line without using it.
            If TXPlayerType = "SAT" Then
                DRVTVR("TXSemiMajorAxis") = CurrentStringArray(0)
                DRVTVR("TXEccentricity") = ConvertEccentricity(CurrentStringArray(1))
                DRVTVR("TXInclination") = CurrentStringArray(2)
                DRVTVR("TXRightAscension") = CurrentStringArray(3)
                DRVTVR("TXPerigeeArgument") = CurrentStringArray(4)
                DRVTVR("TXMeanAnomaly") = CurrentStringArray(5)
            ElseIf TXPlayerType = "ES" Then
                DRVTVR("TXLongitude") = CurrentStringArray(6)
                DRVTVR("TXLatitude") = CurrentStringArray(7)
                DRVTVR("TXAltitude") = CurrentStringArray(8)
                DRVTVR("TXMinElevation") = CurrentStringArray(9)
            End If
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'Rx orbit/position
            ' SAT and PS receivers use the orbital columns; ES, RADAR and FSS use the ground
            ' columns. For FSS, the ground position is later overwritten from the FDP line.
            If RxPlayerType = "SAT" Or RxPlayerType = "PS" Then
                DRVTVR("RXSemiMajorAxis") = CurrentStringArray(0)
                DRVTVR("RXEccentricity") = ConvertEccentricity(CurrentStringArray(1))
                DRVTVR("RXInclination") = CurrentStringArray(2)
                DRVTVR("RXRightAscension") = CurrentStringArray(3)
                DRVTVR("RXPerigeeArgument") = CurrentStringArray(4)
                DRVTVR("RXMeanAnomaly") = CurrentStringArray(5)
            ElseIf RxPlayerType = "ES" Or RxPlayerType = "RADAR" Or RxPlayerType = "FSS" Then
                DRVTVR("RXLongitude") = CurrentStringArray(6)
                DRVTVR("RXLatitude") = CurrentStringArray(7)
                DRVTVR("RXAltitude") = CurrentStringArray(8)
                DRVTVR("RXMinElevation") = CurrentStringArray(9)
            End If
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'tilt, half aperture, rotation speed
            ' Tilt, opening angle and rotation speed in columns 0-2 matter only for a PS receiver.
            If RxPlayerType = "PS" Then
                DRVTVR("TiltAngle") = CurrentStringArray(0)
                DRVTVR("OpeningAngle") = CurrentStringArray(1)
                DRVTVR("RotationSpeed") = CurrentStringArray(2)
            End If
            'read and write the diagrams from the setfile
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            ' Each user-design line supplies five points: gains in columns 0-4 and angles in
            ' columns 5-9. The second five are appended from the REST-Angle line, so CheckUDAangle
            ' receives exactly ten entries. The strings are reset so a non-user-design pattern
            ' leaves them empty.
            angleString = ""
            GAINstring = ""
            If DRVTVR("RXAntennaPattern").ToString() = "User-Design" Then
                angleString = CurrentStringArray(5).ToString()
                GAINstring = CurrentStringArray(0).ToString()
                For i = 1 To 4
                    angleString = angleString & ";" & CurrentStringArray(i + 5).ToString(culture_enUS)
                    GAINstring = GAINstring & ";" & CurrentStringArray(i).ToString(culture_enUS)
                Next
            End If
            ' Same five-point start for the TX pattern, built only when the receiver is not PS,
            ' FSS or RADAR. It is completed from the TX-ANGLE line further down.
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            AngleString672 = ""
            GainString672 = ""
            If Not RxPlayerType = "PS" And Not RxPlayerType = "FSS" And Not RxPlayerType = "RADAR" Then
                If DRVTVR("TXAntennaPattern").ToString() = "User-Design" Then
                    AngleString672 = CurrentStringArray(5).ToString()
                    GainString672 = CurrentStringArray(0).ToString()
                    For i = 1 To 4
                        AngleString672 = AngleString672 & ";" & CurrentStringArray(i + 5).ToString()
                        GainString672 = GainString672 & ";" & CurrentStringArray(i).ToString()
                    Next
                End If
            End If
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'epochs
            ' convertEpoch reorders the date into day/month/year. The time is the last eight
            ' characters of the next field (a trailing "hh:mm:ss"); a field shorter than eight
            ' characters throws. TX epochs are read only for non-PS receivers.
            DRVTVR("RXEpochDate") = (convertEpoch(CurrentStringArray(0)))
            DRVTVR("RXEpochTime") = CurrentStringArray(1).Substring(CurrentStringArray(1).Count - 8, 8)
            If Not RxPlayerType = "PS" Then
                DRVTVR("TXEpochDate") = (convertEpoch(CurrentStringArray(2)))
                DRVTVR("TXEpochTime") = CurrentStringArray(3).Substring(CurrentStringArray(3).Count - 8, 8)
            End If
            ' Three lines are skipped; the fourth holds the LF values and feeder loss.
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)   'Lf 672 and feeder loss
            ' LF is stored only for the "Parabolic-S.672 Modified" pattern: TX from column 2, RX
            ' from column 3. RX feeder loss in column 4 is copied for every type.
            If DRVTVR("TXAntennaPattern").ToString() = "Parabolic-S.672 Modified" Then DRVTVR("TXLF") = CurrentStringArray(2)
            If DRVTVR("RXAntennaPattern").ToString() = "Parabolic-S.672 Modified" Then DRVTVR("RXLF") = CurrentStringArray(3)
            DRVTVR("RXFeederLoss") = CurrentStringArray(4)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'LAT/LONG of TX and RX Airborne Stations
            ' The start/end longitude, latitude and altitude sit in columns 1-6; column 0 is not
            ' read.
            If RxPlayerType = "AIRPLANE" Or RxPlayerType = "AIRBORNE" Then
                DRVTVR("LongitudeStart") = CurrentStringArray(1)
                DRVTVR("LongitudeEnd") = CurrentStringArray(2)
                DRVTVR("LatitudeStart") = CurrentStringArray(3)
                DRVTVR("LatitudeEnd") = CurrentStringArray(4)
                DRVTVR("AltitudeStart") = CurrentStringArray(5)
                DRVTVR("AltitudeEnd") = CurrentStringArray(6)
            End If
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'radar elevation , RadarRoationSpeed
            If RxPlayerType = "RADAR" Then
                DRVTVR("RadarElevation") = CurrentStringArray(0)
                DRVTVR("RadarRotationSpeed") = CurrentStringArray(1)
            End If
            ' The same line serves both cases: RADAR reads columns 0-1 and AIRBORNE reads columns
            ' 2-3, both into RadarRotationSpeed.
            If RxPlayerType = "AIRBORNE" Then
                DRVTVR("RadarTiltAngle") = CurrentStringArray(2)
                DRVTVR("RadarRotationSpeed") = CurrentStringArray(3)
            End If
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'scanning angles
            ' Scan start and stop angles in columns 0-1 are kept only for a PS receiver.
            If RxPlayerType = "PS" Then DRVTVR("ScanStartAngle") = CurrentStringArray(0)
            If RxPlayerType = "PS" Then DRVTVR("ScanStopAngle") = CurrentStringArray(1)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'chiprate
            If DRVTVR("ModulationScheme").ToString() = "Spread Spectrum" Then
                ' TryParse leaves dbl at 0 on an empty or bad field, so the chip rate becomes "0"
                ' instead of throwing. Otherwise it is scaled by a million, e.g. "2" becomes
                ' "2000000". The check matches the label ConvertSETModulationScheme produces from
                ' "Spread-spectrum".
                Double.TryParse(CurrentStringArray(4), Globalization.NumberStyles.Float, culture_enUS, dbl)
                DRVTVR("SpreadSpectrumChipRate") = (dbl * 1000000).ToString(culture_enUS)
            End If
            If DRVTVR("ModulationScheme").ToString() = "Spread Spectrum" Then DRVTVR("DespreadingLoss") = CurrentStringArray(6)
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'REST-Angle
            ' Appends the remaining five RX points (gains in columns 0-4, angles in 5-9) to the
            ' five collected earlier. CheckUDAangle then cuts both lists in place at the first
            ' falling angle before they are stored.
            If DRVTVR("RXAntennaPattern").ToString() = "User-Design" Then
                For i = 0 To 4
                    angleString = angleString & ";" & CurrentStringArray(i + 5).ToString(culture_enUS)
                    GAINstring = GAINstring & ";" & CurrentStringArray(i).ToString(culture_enUS)
                Next
                CheckUDAangle(angleString, GAINstring)
                DRVTVR("RXUserAngle") = angleString
                DRVTVR("RXUserGain") = GAINstring
            End If
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'TX-ANGLE
            ' Completes the TX user-design lists in the same way. It relies on the first five TX
            ' points having been gathered from the earlier pattern line.
            If DRVTVR("TXAntennaPattern").ToString() = "User-Design" Then
                For i = 0 To 4
                    AngleString672 = AngleString672 & ";" & CurrentStringArray(i + 5).ToString()
                    GainString672 = GainString672 & ";" & CurrentStringArray(i).ToString()
                Next
                CheckUDAangle(AngleString672, GainString672)
                DRVTVR("TXUserAngle") = AngleString672
                DRVTVR("TXUserGain") = GainString672
            End If
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'FDP Step
            ' FDP step is in column 1 and FDP mode is "ON"/"OFF" in column 2. The FSS receiver's
            ' longitude, latitude and altitude in columns 4-6 replace the values read from the RX
            ' position line; elevation and azimuth are in columns 7-8.
            If RxPlayerType = "FSS" Then DRVTVR("FDPStep") = CurrentStringArray(1)
            If RxPlayerType = "FSS" Then
                If CurrentStringArray(2) = "ON" Then
                    DRVTVR("FDPmode") = "True"
                Else
                    DRVTVR("FDPmode") = "False"
                End If
            End If
            If RxPlayerType = "FSS" Then DRVTVR("RXLongitude") = CurrentStringArray(4)
            If RxPlayerType = "FSS" Then DRVTVR("RXLatitude") = CurrentStringArray(5)
            If RxPlayerType = "FSS" Then DRVTVR("RXAltitude") = CurrentStringArray(6)
            If RxPlayerType = "FSS" Then DRVTVR("FSSElevation") = CurrentStringArray(7)
            If RxPlayerType = "FSS" Then DRVTVR("FSSAzimuth") = CurrentStringArray(8)
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'FDP angles
            If RxPlayerType = "FSS" Then
                ' The azimuth range is only kept when the FDP mode just written as "True" reads
                ' back as true.
                If DSMgmModule.STRParameterToBOOLEAN(DRVTVR, "FDPmode") Then DRVTVR("FDPAzimuthStart") = CurrentStringArray(0)
                If DSMgmModule.STRParameterToBOOLEAN(DRVTVR, "FDPmode") Then DRVTVR("FDPAzimuthEnd") = CurrentStringArray(1)
            End If
            ' Matched-filter settings (columns 7-8) are read from this line for every receiver
            ' type, not just FSS.
            If CurrentStringArray(7) = "ON" Then
                DRVTVR("RXMatchedFilter") = "True"
                DRVTVR("MatchedFilterType") = CurrentStringArray(8)
            Else
                DRVTVR("RXMatchedFilter") = "False"
            End If
            ' RX LN from column 9 applies only to the "Parabolic-S.672 Modified" pattern.
            If DRVTVR("RXAntennaPattern").ToString() = "Parabolic-S.672 Modified" Then DRVTVR("RXLN") = CurrentStringArray(9)
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'IFIC RX
            If CurrentStringArray(0) = "ON" Then
                DRVTVR("RXIFIC") = "True"
            Else
                DRVTVR("RXIFIC") = "False"
            End If
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'RS2017 and RX inteference criterion
            ' RS2017 is only ever set to "True" here, for a PS receiver with column 1 "ON".
            ' Otherwise the row keeps its prior value, which is read again in the interferer loop
            ' and at the end.
            If RxPlayerType = "PS" And CurrentStringArray(1) = "ON" Then DRVTVR("RS2017") = "True"
            If DRVTVR("RXIFIC").ToString = "True" Then
                ' Doubles the data-loop bandwidth already scaled earlier, as read back through
                ' DSMgmModule.DBLParameterToDBL.
                DRVTVR("BWDataLoop") = (DSMgmModule.DBLParameterToDBL(DRVTVR, "BWDataLoop") * 2).ToString(culture_enUS)
                DRGenInfo("ProtectionCriterion") = CurrentStringArray(0)
                ' Two known criterion labels are shortened; any other text from column 0 is kept
                ' as written.
                If CurrentStringArray(0) = "Io over No = -10 dB" Then DRGenInfo("ProtectionCriterion") = "Io over No"
                If CurrentStringArray(0) = "Link Degradation = 1dB" Then DRGenInfo("ProtectionCriterion") = "Link degradation"
            End If
            ' This doubling is independent of the IFIC one above, so a receiver meeting both
            ' conditions ends up with four times the scaled value.
            If RxPlayerType = "RADAR" Or RxPlayerType = "FSS" Or RxPlayerType = "AIRBORNE" Then
                DRVTVR("BWDataLoop") = (DSMgmModule.DBLParameterToDBL(DRVTVR, "BWDataLoop") * 2).ToString(culture_enUS)
            End If
            CurrentStringArray = ReadOneLineSETfile(StreamReader) 'cThreshold and UDA pointing points
            ' The threshold becomes the leakage given to PSK-family interferers. "-25" gives
            ' "-25", while an empty, unparsable or non-negative value (TryParse yields 0 on
            ' failure) falls back to "-30".
            Double.TryParse(CurrentStringArray(1), Globalization.NumberStyles.Float, culture_enUS, CThresholdSingle)
            DefaultLeakage = CThresholdSingle.ToString(culture_enUS)
            If CThresholdSingle >= -0.001 Then DefaultLeakage = "-30"
            DRVTVR("RXUDAPointing") = CurrentStringArray(2)
            DRVTVR("TXUDAPointing") = CurrentStringArray(3)
            ' Column 6 "ON" sets REC363 to "True"; any other value stores "false".
            If CurrentStringArray(6) = "ON" Then
                DRGenInfo("REC363") = "True"
            Else
                DRGenInfo("REC363") = "false"
            End If
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            ' Column 2 overwrites the TX environment attenuation read earlier, for every receiver
            ' type. TX minimum range (SAT only) is in column 3 and TX LN (S.672 Modified only) is
            ' in column 4.
            DRVTVR("TXEnvAttenuation") = CurrentStringArray(2)
            If TXPlayerType = "SAT" Then DRVTVR("TXMinimumRange") = CurrentStringArray(3)
            If DRVTVR("TXAntennaPattern").ToString() = "Parabolic-S.672 Modified" Then DRVTVR("TXLN") = CurrentStringArray(4)
            ' Twelve lines are discarded to reach the end of the main-link section. This count
            ' must match the file layout so the interferer loop starts on an interferer's first
            ' line.
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            CurrentStringArray = ReadOneLineSETfile(StreamReader)
            ' Only the four PSK schemes set a squaring loss, 6 dB per step from BPSK to 16PSK. Any
            ' other scheme leaves the column as it was.
            str = DRVTVR("ModulationScheme").ToString()
            Select Case str
                Case "BPSK"
                    DRVTVR("SquaringLoss") = "6"
                Case "QPSK"
                    DRVTVR("SquaringLoss") = "12"
                Case "8PSK"
                    DRVTVR("SquaringLoss") = "18"
                Case "16PSK"
                    DRVTVR("SquaringLoss") = "24"
            End Select
            ' The general epoch comes from the RX epoch if present, else the TX epoch, else a
            ' fixed default. This must run before the loop, because external interferers copy
            ' these values.
            If DRVTVR("RXEpochDate").ToString() <> "" Then
                ds.Tables("GeneralInfo").Rows(0)("EpochDate") = DRVTVR("RXEpochDate")
                ds.Tables("GeneralInfo").Rows(0)("EpochTime") = DRVTVR("RXEpochTime")
            Else
                If DRVTVR("TXEpochDate").ToString() <> "" Then
                    ds.Tables("GeneralInfo").Rows(0)("EpochDate") = DRVTVR("TXEpochDate")
                    ds.Tables("GeneralInfo").Rows(0)("EpochTime") = DRVTVR("TXEpochTime")
                Else
                    ds.Tables("GeneralInfo").Rows(0)("EpochDate") = "01/01/2000"
                    ds.Tables("GeneralInfo").Rows(0)("EpochTime") = "00:00:00"
                End If
            End If
            '-------------- ITIR LINK DATA RETRIEVAL ----------
            While Not StreamReader.Peek = -1
                ' CurrentITI starts at 0 (the Integer default) and counts interferers. Each pass
                ' consumes exactly 18 lines. If the last block is cut short, ReadLine returns
                ' Nothing inside ReadOneLineSETfile and the import throws.
                CurrentITI = CurrentITI + 1
                ' The first interferer fills the existing row 0. Each later one appends a row with
                ' "" in its first column. Indexing by CurrentITI - 1 matches the new row only when
                ' ITIRLink started with one row.
                If CurrentITI > 1 Then ds.Tables("ITIRLink").Rows.Add("")
                InterferingLInkRow = ds.Tables("ITIRLink").Rows(CurrentITI - 1)
                ' First line of the block: TX ID, type, continuous flag, station count and
                ' distance are in columns 0, 1, 3, 4 and 5; RX ID and type are in columns 6 and 7.
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                InterferingLInkRow("TXPlayerID") = CurrentStringArray(0)
                InterferingLInkRow("RXPlayerID") = CurrentStringArray(6)
                TXPlayerType = ConvertSETType(CurrentStringArray(1))
                RxPlayerType = ConvertSETType(CurrentStringArray(7))
                ' Type pairs are rewritten in order: an EESS receiver makes the transmitter EESS
                ' and the receiver "NONE (EESS)". HAPS and FS transmitters relabel the receiver,
                ' and a MOBILE receiver is relabelled. The colon joins both assignments under the
                ' single-line If.
                If RxPlayerType = "EESS" Then TXPlayerType = "EESS" : RxPlayerType = "NONE (EESS)"
                If TXPlayerType = "HAPS" Then RxPlayerType = "HAPS AIRSHIP"
                If TXPlayerType = "FS" Then RxPlayerType = "NONE (FS)"
                If RxPlayerType = "MOBILE" Then RxPlayerType = "NONE (Mobile)"
                InterferingLInkRow("TXPlayerType") = TXPlayerType
                InterferingLInkRow("RXPlayerType") = RxPlayerType
                ' External file names here use the untrimmed ID plus ".OUT".
                If TXPlayerType = "EXT" Then InterferingLInkRow("TXExternalFilename") = CurrentStringArray(0) & ".OUT"
                If RxPlayerType = "EXT" Then InterferingLInkRow("RXExternalFilename") = CurrentStringArray(6) & ".OUT"
                If TXPlayerType = "FS" Or TXPlayerType = "MOBILE" Or TXPlayerType = "HAPS" Then InterferingLInkRow("NumberOfStations") = CurrentStringArray(4)
                If TXPlayerType = "HAPS" Then InterferingLInkRow("DistanceStations") = CurrentStringArray(5)
                If TXPlayerType = "HAPS" Then InterferingLInkRow("DeploymentStrategy") = "DISTANCE"
                If CurrentStringArray(3) = "ON" Then
                    InterferingLInkRow("TransmContinuos") = "True"
                Else
                    InterferingLInkRow("TransmContinuos") = "False"
                End If
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                InterferingLInkRow("Frequency") = CurrentStringArray(0)
                ' Symbol rate is scaled by 1000. Column 2 is also scaled by 1000 and stored as a
                ' tone frequency for the hybrid ranging scheme, otherwise as a subcarrier
                ' frequency.
                InterferingLInkRow("SymbolRate") = (Double.Parse(CurrentStringArray(1), culture_enUS) * 1000).ToString(culture_enUS)
                InterferingLInkRow("ModulationScheme") = ConvertSETModulationScheme(CurrentStringArray(3))
                If InterferingLInkRow("ModulationScheme").ToString() = "Hybrid Ranging Signal" Then
                    InterferingLInkRow("ToneFrequency") = (Double.Parse(CurrentStringArray(2), culture_enUS) * 1000).ToString(culture_enUS)
                Else
                    InterferingLInkRow("SubcarrierFrequency") = (Double.Parse(CurrentStringArray(2), culture_enUS) * 1000).ToString(culture_enUS)
                End If
                InterferingLInkRow("ModulationIndex") = (CurrentStringArray(4))
                ' Only PSK-family interferers get the leakage derived from the main link's
                ' threshold.
                Select Case InterferingLInkRow("ModulationScheme").ToString()
                    Case "BPSK", "8PSK", "QPSK", "16PSK"
                        InterferingLInkRow("Leakage") = DefaultLeakage
                End Select
                ' Column 5 scaled by 1000 is held until the IFIC flag is read further down in the
                ' block. It is reassigned on every pass, so one interferer's value never reaches
                ' the next.
                ITIRARIBandwidth = Double.Parse(CurrentStringArray(5), culture_enUS) * 1000
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                ' TX antenna line: pattern, diameter, efficiency, maximum gain and power in
                ' columns 0-4.
                InterferingLInkRow("TXAntennaPattern") = (ConvertOLDSETFILEAntennaType(CurrentStringArray(0)))
                InterferingLInkRow("TXDiameter") = CurrentStringArray(1)
                InterferingLInkRow("TXEfficiency") = CurrentStringArray(2)
                InterferingLInkRow("TXGainMaxdB") = CurrentStringArray(3)
                InterferingLInkRow("TXPower") = CurrentStringArray(4)
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                ' SAT and EESS transmitters take orbital elements and epoch from columns 0-7, and
                ' ES takes ground position from columns 8-11. EXT copies the general epoch set
                ' before the loop.
                If TXPlayerType = "SAT" Or TXPlayerType = "EESS" Then
                    InterferingLInkRow("TXSemiMajorAxis") = CurrentStringArray(0)
                    InterferingLInkRow("TXEccentricity") = ConvertEccentricity(CurrentStringArray(1))
                    InterferingLInkRow("TXInclination") = CurrentStringArray(2)
                    InterferingLInkRow("TXRightAscension") = CurrentStringArray(3)
                    InterferingLInkRow("TXPerigeeArgument") = CurrentStringArray(4)
                    InterferingLInkRow("TXMeanAnomaly") = CurrentStringArray(5)
                    InterferingLInkRow("TXEpochDate") = convertEpoch(CurrentStringArray(6))
                    InterferingLInkRow("TXEpochTime") = CurrentStringArray(7).Substring(CurrentStringArray(7).Count - 8, 8)
                ElseIf TXPlayerType = "ES" Then
                    InterferingLInkRow("TXLongitude") = CurrentStringArray(8)
                    InterferingLInkRow("TXLatitude") = CurrentStringArray(9)
                    InterferingLInkRow("TXAltitude") = CurrentStringArray(10)
                    InterferingLInkRow("TXMinElevation") = CurrentStringArray(11)
                ElseIf TXPlayerType = "EXT" Then
                    InterferingLInkRow("TXEpochDate") = ds.Tables("GeneralInfo").Rows(0)("EpochDate")
                    InterferingLInkRow("TXEpochTime") = ds.Tables("GeneralInfo").Rows(0)("EpochTime")
                End If
                'RX data
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                ' Mirrors the TX position line for the receiver; a HAPS receiver takes longitude,
                ' latitude and altitude from columns 8-10.
                If RxPlayerType = "SAT" Then
                    InterferingLInkRow("RXSemiMajorAxis") = CurrentStringArray(0)
                    InterferingLInkRow("RXEccentricity") = ConvertEccentricity(CurrentStringArray(1))
                    InterferingLInkRow("RXInclination") = CurrentStringArray(2)
                    InterferingLInkRow("RXRightAscension") = CurrentStringArray(3)
                    InterferingLInkRow("RXPerigeeArgument") = CurrentStringArray(4)
                    InterferingLInkRow("RXMeanAnomaly") = CurrentStringArray(5)
                    InterferingLInkRow("RXEpochDate") = convertEpoch(CurrentStringArray(6))
                    InterferingLInkRow("RXEpochTime") = CurrentStringArray(7).Substring(CurrentStringArray(7).Count - 8, 8)
                ElseIf RxPlayerType = "ES" Then
                    InterferingLInkRow("RXLongitude") = CurrentStringArray(8)
                    InterferingLInkRow("RXLatitude") = CurrentStringArray(9)
                    InterferingLInkRow("RXAltitude") = CurrentStringArray(10)
                    InterferingLInkRow("RXMinElevation") = CurrentStringArray(11)
                ElseIf RxPlayerType = "EXT" Then
                    InterferingLInkRow("RXEpochDate") = ds.Tables("GeneralInfo").Rows(0)("EpochDate")
                    InterferingLInkRow("RXEpochTime") = ds.Tables("GeneralInfo").Rows(0)("EpochTime")
                ElseIf RxPlayerType = "HAPS" Then
                    InterferingLInkRow("RXLongitude") = CurrentStringArray(8)
                    InterferingLInkRow("RXLatitude") = CurrentStringArray(9)
                    InterferingLInkRow("RXAltitude") = CurrentStringArray(10)
                End If
                'area of FS / MOBILE stations
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                ' The deployment area and azimuth range of FS/MOBILE stations are in columns 0-8.
                If TXPlayerType = "FS" Or TXPlayerType = "MOBILE" Then
                    InterferingLInkRow("LongitudeLeft") = CurrentStringArray(0)
                    InterferingLInkRow("LongitudeRight") = CurrentStringArray(1)
                    InterferingLInkRow("LatitudeLower") = CurrentStringArray(2)
                    InterferingLInkRow("LatitudeUpper") = CurrentStringArray(3)
                    InterferingLInkRow("ElevationLower") = CurrentStringArray(4)
                    InterferingLInkRow("ElevationUpper") = CurrentStringArray(5)
                    InterferingLInkRow("AltitudeStations") = CurrentStringArray(6)
                    InterferingLInkRow("AzimuthStart") = CurrentStringArray(7)
                    InterferingLInkRow("AzimuthEnd") = CurrentStringArray(8)
                End If
                ' With a PS main receiver and RS2017 on, only the first interferer's area bounds
                ' are copied into the main-link row. That interferer is removed after the loop if
                ' others follow it.
                If DRVTVR("RXPlayerType").ToString() = "PS" Then
                    If DSMgmModule.STRParameterToBOOLEAN(DRVTVR, "RS2017") And CurrentITI = 1 Then
                        DRVTVR("LongitudeLeft") = CurrentStringArray(0)
                        DRVTVR("LongitudeRight") = CurrentStringArray(1)
                        DRVTVR("LatitudeLower") = CurrentStringArray(2)
                        DRVTVR("LatitudeUpper") = CurrentStringArray(3)
                    End If
                End If
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                ' Starts this interferer's five TX user-design points. The shared strings are
                ' reset here, so nothing from the main link or a previous interferer leaks in.
                If InterferingLInkRow("TXAntennaPattern").ToString() = "User-Design" Then
                    AngleString672 = CurrentStringArray(5).ToString()
                    GainString672 = CurrentStringArray(0).ToString()
                    For i = 1 To 4
                        AngleString672 = AngleString672 & ";" & CurrentStringArray(i + 5).ToString(culture_enUS)
                        GainString672 = GainString672 & ";" & CurrentStringArray(i).ToString(culture_enUS)
                    Next
                End If
                ' Polarisation loss and environment attenuation are in columns 0-1. For FS,
                ' columns 2-3 replace the azimuth range read from the area line.
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                InterferingLInkRow("TXPolarisationLoss") = CurrentStringArray(0)
                InterferingLInkRow("TXEnvAttenuation") = CurrentStringArray(1)
                If TXPlayerType = "FS" Then InterferingLInkRow("AzimuthStart") = CurrentStringArray(2)
                If TXPlayerType = "FS" Then InterferingLInkRow("AzimuthEnd") = CurrentStringArray(3)
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                ' TX LF is in column 0. The EESS tilt and speed in columns 1-2 are overwritten
                ' later from the scan line of the same block.
                If InterferingLInkRow("TXAntennaPattern").ToString() = "Parabolic-S.672 Modified" Then InterferingLInkRow("TXLF") = CurrentStringArray(0)
                If TXPlayerType = "EESS" Then InterferingLInkRow("TiltAngle") = CurrentStringArray(1)
                If TXPlayerType = "EESS" Then InterferingLInkRow("RotationSpeed") = CurrentStringArray(2)
                ' Maritime and terrestrial flags are "ON"/"OFF" in columns 4 and 5; any text other
                ' than "ON" stores "False".
                If TXPlayerType = "FS" Or TXPlayerType = "MOBILE" Then
                    If CurrentStringArray(4) = "ON" Then
                        InterferingLInkRow("MaritimeStations") = "True"
                    Else
                        InterferingLInkRow("MaritimeStations") = "False"
                    End If
                    If CurrentStringArray(5) = "ON" Then
                        InterferingLInkRow("TerrestrialStations") = "True"
                    Else
                        InterferingLInkRow("TerrestrialStations") = "False"
                    End If
                End If
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                If InterferingLInkRow("ModulationScheme").ToString() = "Hybrid Ranging Signal" Then
                    ' Column 3 is in radians and is snapped after conversion to degrees: below 1
                    ' gives "0.0", 0.3927 rad (about 22.5) gives "22.5", and 0.7854 rad (about
                    ' 45.0) gives "45.0". Any other angle leaves ToneModulationIndex unchanged.
                    If Double.Parse(CurrentStringArray(3), culture_enUS) * (180 / Math.PI) < 1 Then InterferingLInkRow("ToneModulationIndex") = "0.0"
                    If Double.Parse(CurrentStringArray(3), culture_enUS) * (180 / Math.PI) < 23 And Double.Parse(CurrentStringArray(3), culture_enUS) * (180 / Math.PI) > 22 Then InterferingLInkRow("ToneModulationIndex") = "22.5"
                    If Double.Parse(CurrentStringArray(3), culture_enUS) * (180 / Math.PI) < 46 And Double.Parse(CurrentStringArray(3), culture_enUS) * (180 / Math.PI) > 44 Then InterferingLInkRow("ToneModulationIndex") = "45.0"
                End If
                If TXPlayerType = "FS" Then
                    InterferingLInkRow("ElevationDistribution") = "Manual"
                    ' Exact Double comparison: text such as "0.35" parses to the same value as the
                    ' literal and matches. Any other value stays "Manual", and the raw text is
                    ' kept in Kmanual either way.
                    dbl = Double.Parse(CurrentStringArray(0), culture_enUS)
                    If dbl = 0.5 Then InterferingLInkRow("ElevationDistribution") = "Uniform"
                    If dbl = 0.35 Then InterferingLInkRow("ElevationDistribution") = "Linear"
                    If dbl = 0.25 Then InterferingLInkRow("ElevationDistribution") = "Squared"
                    If dbl = 1.0 Then InterferingLInkRow("ElevationDistribution") = "Gaussian"
                    InterferingLInkRow("Kmanual") = CurrentStringArray(0)
                End If
                ' When IFIC is on, the bandwidth saved earlier in this block and the power density
                ' from column 5 are stored.
                If CurrentStringArray(6) = "ON" Then
                    InterferingLInkRow("TXIFIC") = "True"
                    InterferingLInkRow("TXIFICBandwidth") = ITIRARIBandwidth.ToString(culture_enUS)
                    InterferingLInkRow("IFICPowerDensity") = CurrentStringArray(5)
                Else
                    InterferingLInkRow("TXIFIC") = "False"
                End If
                ' Butterworth order and frequency in columns 8-9 are only kept when column 7 is
                ' "ON".
                If CurrentStringArray(7) = "ON" Then
                    InterferingLInkRow("Butterworth") = "True"
                    InterferingLInkRow("ButterWorthOrder") = CurrentStringArray(8)
                    InterferingLInkRow("ButterWorthFrequency") = CurrentStringArray(9)
                Else
                    InterferingLInkRow("Butterworth") = "False"
                End If
                'UDA angles of the interfering links
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                ' Brings the TX user-design lists to ten entries, truncates them at the first
                ' falling angle, and stores them.
                If InterferingLInkRow("TXAntennaPattern").ToString() = "User-Design" Then
                    For i = 0 To 4
                        AngleString672 = AngleString672 & ";" & CurrentStringArray(i + 5).ToString(culture_enUS)
                        GainString672 = GainString672 & ";" & CurrentStringArray(i).ToString(culture_enUS)
                    Next
                    CheckUDAangle(AngleString672, GainString672)
                    InterferingLInkRow("TXUserAngle") = AngleString672
                    InterferingLInkRow("TXUserGain") = GainString672
                End If
                ' Pointing is in column 0 (user-design only). EESS scan settings are in columns
                ' 1-5, and the sensor mode in column 7 uses the interferer variant of the mode
                ' conversion.
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                If InterferingLInkRow("TXAntennaPattern").ToString() = "User-Design" Then
                    InterferingLInkRow("TXUDAPointing") = CurrentStringArray(0)
                End If
                If TXPlayerType = "EESS" Then
                    InterferingLInkRow("TiltAngle") = CurrentStringArray(1)
                    InterferingLInkRow("OpeningAngle") = CurrentStringArray(2)
                    InterferingLInkRow("ScanStartAngle") = CurrentStringArray(3)
                    InterferingLInkRow("ScanStopAngle") = CurrentStringArray(4)
                    InterferingLInkRow("RotationSpeed") = CurrentStringArray(5)
                    InterferingLInkRow("SensorMode") = ConvertSETSensorModeIT(CurrentStringArray(7))
                End If
                CurrentStringArray = ReadOneLineSETfile(StreamReader) 'VCM ACM
                ' s starts as a single space, which becomes part of the angle list only when the
                ' first column it reads is empty; both strings are unused when VCM/ACM is off.
                s = " "
                s8 = ""
                ' The ten VCM/ACM points span three lines, with angles in even columns and gains
                ' in odd ones. This line gives columns 8-15 as four pairs; for example, i = 3
                ' reads columns 14 and 15.
                If CurrentStringArray(7) = "ON" Then
                    InterferingLInkRow("VcmAcmMode") = "True"
                    s8 = CurrentStringArray(9).ToString()
                    s = CurrentStringArray(8).ToString()
                    For i = 1 To 3
                        s = s & ";" & CurrentStringArray(CInt(i * 2 + 8)).ToString()
                        s8 = s8 & ";" & CurrentStringArray(CInt(i * 2 + 9)).ToString()
                    Next
                Else
                    InterferingLInkRow("VcmAcmMode") = "False"
                End If
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                If InterferingLInkRow("VcmAcmMode").ToString() = "True" Then
                    ' Five more pairs from columns 0-9 of the next line.
                    For i = 0 To 4
                        s = s & ";" & CurrentStringArray(i * 2 + 0)
                        s8 = s8 & ";" & CurrentStringArray(i * 2 + 1)
                    Next
                End If
                CurrentStringArray = ReadOneLineSETfile(StreamReader)
                If InterferingLInkRow("VcmAcmMode").ToString() = "True" Then
                    s = s & ";" & CurrentStringArray(0)
                    s8 = s8 & ";" & CurrentStringArray(1)
                    ' The tenth pair comes from columns 0-1 of this third line, which also carries
                    ' TX minimum range in column 2 and LN in column 3.
                    InterferingLInkRow("VcmAcmAngle") = s
                    InterferingLInkRow("VcmAcmGain") = s8
                End If
                If TXPlayerType = "SAT" Then InterferingLInkRow("TXMinimumRange") = CurrentStringArray(2)
                If InterferingLInkRow("TXAntennaPattern").ToString() = "Parabolic-S.672 Modified" Then InterferingLInkRow("TXLN") = CurrentStringArray(3)
                ' These three discarded lines close the 18-line block.
                CurrentStringArray = ReadOneLineSETfile(StreamReader) 'N
                CurrentStringArray = ReadOneLineSETfile(StreamReader) 'N
                CurrentStringArray = ReadOneLineSETfile(StreamReader) 'N
                ' A user-design interferer with no pointing in the file defaults to "Earth
                ' Centre".
                If InterferingLInkRow("TXAntennaPattern").ToString() = "User-Design" And InterferingLInkRow("TXUDAPointing").ToString() = "" Then
                    InterferingLInkRow("TXUDAPointing") = "Earth Centre"
                End If
            End While
            ' Stays 0 when the file ends right after the main-link section.
            DRGenInfo("NumberOfInterferers") = CurrentITI
            ' Same pointing default for the main link, plus "0" for an empty TX environment
            ' attenuation.
            If DRVTVR("TXAntennaPattern").ToString() = "User-Design" And DRVTVR("TXUDAPointing").ToString() = "" Then
                DRVTVR("TXUDAPointing") = "Earth Centre"
            End If
            If DRVTVR("RXAntennaPattern").ToString() = "User-Design" And DRVTVR("RXUDAPointing").ToString() = "" Then
                DRVTVR("RXUDAPointing") = "Earth Centre"
            End If
            If DRVTVR("TXEnvAttenuation").ToString() = "" Then
                DRVTVR("TXEnvAttenuation") = "0"
            End If
            ' Under RS2017, the first interferer's area was copied into the main link. When more
            ' interferers exist it is removed, and the count is recomputed from the DataSet; a
            ' lone interferer is kept.
            If DRVTVR("RXPlayerType").ToString() = "PS" Then
                If DSMgmModule.STRParameterToBOOLEAN(DRVTVR, "RS2017") And CurrentITI > 1 Then
                    Call DSMgmModule.DSRemoveInterferer(ds, 0)
                    DRGenInfo("NumberOfInterferers") = DSMgmModule.DSgetNumberOfInterferer(ds).ToString()
                End If
            End If
            ' Replaces the last four characters with ".xml", so "run.set" becomes "run.xml". A
            ' path shorter than four characters throws.
            XMLFilePath = SETFilePath.Substring(0, SETFilePath.Count - 4) & ".xml"
            ds.WriteXml(XMLFilePath)
            Finally
                ' Runs on success or failure, so the reader is closed before any parse exception
                ' reaches the caller.
                StreamReader.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Exact, case-sensitive label match; the "IFIC" variants fold into SAT and ES. An unknown
    ''' label returns "", which matches no branch in ReadSETFile, so the related columns are left
    ''' untouched.
    ''' </summary>
    Private Function ConvertSETType(ByVal OldType As String) As String
        ConvertSETType = ""
        Select Case OldType
            Case "Satellite", "IFIC Satellite"
                ConvertSETType = "SAT"
            Case "Earth Station", "IFIC Earth Station"
                ConvertSETType = "ES"
            Case "External SC"
                ConvertSETType = "EXT"
            Case "Passive Sensor"
                ConvertSETType = "PS"
            Case "Radar"
                ConvertSETType = "RADAR"
            Case "Airborne Radar"
                ConvertSETType = "NONE (Airborne)"
            Case "Fixed Service Station"
                ConvertSETType = "FSS"
            Case "EESS-active SAT"
                ConvertSETType = "EESS"
            Case "Fixed Stations"
                ConvertSETType = "FS"
            Case "Mobile Stations"
                ConvertSETType = "MOBILE"
            Case "HAPS Stations"
                ConvertSETType = "HAPS"
            Case "Airplane"
                ConvertSETType = "AIRPLANE"
        End Select
    End Function

    ''' <summary>
    ''' Sensor mode for the main passive receiver; unmatched text gives "".
    ''' </summary>
    Private Function ConvertSETSensorMode(ByVal OldString As String) As String
        ConvertSETSensorMode = ""
        Select Case OldString
            Case "Circular"
                ConvertSETSensorMode = "CIRCULAR"
            Case "Linear"
                ConvertSETSensorMode = "LINEAR"
            Case "No Scan - single pixel bush broom"
                ConvertSETSensorMode = "PUSH BROOM"
        End Select
    End Function

    ''' <summary>
    ''' Interferer variant: it accepts "Fixed beam" instead of the push-broom label; unmatched text
    ''' gives "".
    ''' </summary>
    Private Function ConvertSETSensorModeIT(ByVal OldString As String) As String
        ConvertSETSensorModeIT = ""
        Select Case OldString
            Case "Circular"
                ConvertSETSensorModeIT = "CIRCULAR"
            Case "Linear"
                ConvertSETSensorModeIT = "LINEAR"
            Case "Fixed beam"
                ConvertSETSensorModeIT = "FIXED"
        End Select
    End Function

    ''' <summary>
    ''' Unlisted schemes pass through unchanged, which is how the PSK labels reach the squaring-loss
    ''' and leakage checks.
    ''' </summary>
    Private Function ConvertSETModulationScheme(ByVal OldString As String) As String
        ConvertSETModulationScheme = OldString
        Select Case OldString
            Case "Code Ranging"
                ConvertSETModulationScheme = "Ranging Signal"
            Case "Spread-spectrum"
                ConvertSETModulationScheme = "Spread Spectrum"
            Case "IFMS Ranging Signal"
                ConvertSETModulationScheme = "Hybrid Ranging Signal"
        End Select
    End Function

    ''' <summary>
    ''' Joins the fields with no separator and shows them in a message box.
    ''' </summary>
    Private Sub writereadline(ByVal linearray() As String)
        Dim s1 As String
        s1 = ""
        For i = 0 To linearray.Count - 1
            s1 = s1 & linearray(i)
        Next
        MsgBox(s1)
    End Sub

    ''' <summary>
    ''' Advances the reader by exactly one line. Splitting is on every comma, with no quote
    ''' handling, so a field must not contain a comma. At end of stream ReadLine returns Nothing and
    ''' Split throws.
    ''' </summary>
    Public Function ReadOneLineSETfile(ByRef oread As StreamReader) As String()
        Dim newstring As String
        Dim linearray() As String
        newstring = ""
        linearray = oread.ReadLine.Split(CChar(","))
        For i = 0 To linearray.Count - 1
            newstring = linearray(i)
            ' A pair of quote characters or a pair of '#' marks is an empty quoted value and
            ' becomes "".
            If newstring = """""" Then newstring = ""
            If newstring = "##" Then newstring = ""
            If newstring.Count > 0 Then
                ' Drops the first and last character of a quoted or '#'-wrapped value longer than
                ' two characters, e.g. "abc" in quotes becomes abc. The two-character forms were
                ' already emptied above.
                If newstring(0) = """" And newstring.Count > 2 Then newstring = newstring.Substring(1, newstring.Count - 2)
                If newstring(0) = "#" And newstring.Count > 2 Then newstring = newstring.Substring(1, newstring.Count - 2)
                ' One particular bare date value gets a midnight time appended, so taking its last
                ' eight characters as an epoch time yields "00:00:00".
                If newstring = "1899-12-30" Then newstring = newstring & " 00:00:00"
                ' Adds a leading zero to bare decimals: ".5" becomes "0.5" and "-.5" becomes
                ' "-0.5".
                If newstring(0) = "." Then newstring = "0" & newstring
                If newstring.Count > 1 Then
                    If newstring.Substring(0, 2) = "-." Then newstring = "-0." & newstring.Substring(2, newstring.Count - 2)
                End If
            End If
            linearray(i) = newstring
        Next
        Return linearray
    End Function

    ''' <summary>
    ''' Splits on '-' and reverses the first three parts with '/', so "YYYY-MM-DD" becomes
    ''' "DD/MM/YYYY". Text after the day stays attached to it, and fewer than three parts throws.
    ''' </summary>
    Public Function convertEpoch(ByVal OldDate As String) As String
        Dim arraystring() As String
        arraystring = OldDate.Split(CChar("-"))
        convertEpoch = arraystring(2) & "/" & arraystring(1) & "/" & arraystring(0)
    End Function

    ''' <summary>
    ''' Returns the eccentricity as text with seven decimals. Exponent forms with an upper-case E go
    ''' through Decimal, e.g. "1.5E-04" becomes 0.00015 and then "0.0001500". Plain text is used as
    ''' is.
    ''' </summary>
    Private Function ConvertEccentricity(ByVal stringInput As String) As String
        Dim dbl As Double
        Dim singl As Decimal
        ConvertEccentricity = "0"
        Try
            If stringInput.Split(CChar("E")).Count > 1 Then
                Decimal.TryParse(stringInput, Globalization.NumberStyles.Float, culture_enUS, singl)
                ConvertEccentricity = singl.ToString(culture_enUS)
            Else
                ConvertEccentricity = stringInput
            End If
            ' Zero or negative results become "0.0". A value CDbl cannot convert is caught,
            ' reported in a message box and set to "0", so the final parse always sees a number.
            If CDbl(ConvertEccentricity) <= 0 Then ConvertEccentricity = "0.0"
        Catch ex As Exception
            MsgBox("Error occurred on Eccentricity value reading. Set to 0")
            ConvertEccentricity = "0"
        End Try
        dbl = Double.Parse(ConvertEccentricity, culture_enUS)
        ConvertEccentricity = dbl.ToString("0.0000000", culture_enUS)
    End Function

    ''' <summary>
    ''' Cuts two parallel ';'-separated lists at the first angle smaller than the one before it,
    ''' keeping gains in step. For example, angles "0;10;20;5;..." keep "0;10;20" and the first
    ''' three gains. Both lists must hold at least ten entries unless a drop comes earlier.
    ''' </summary>
    Private Sub CheckUDAangle(ByRef AngleString As String, ByRef GainString As String)
        Dim AngleArray() As String
        Dim GainArray() As String
        Dim j As Integer
        Dim check As Boolean
        AngleArray = AngleString.Split(CChar(";"))
        GainArray = GainString.Split(CChar(";"))
        ' Entry 0 is always kept; the loop compares each following angle with its predecessor.
        AngleString = AngleArray(0)
        GainString = GainArray(0)
        check = False
        j = 0
        While Not check
            j = j + 1
            ' A falling angle stops the scan without keeping that entry or any after it, even if
            ' later angles rise again.
            If Double.Parse(AngleArray(j), culture_enUS) < Double.Parse(AngleArray(j - 1), culture_enUS) Then
                check = True
            Else
                AngleString = AngleString & ";" & AngleArray(j)
                GainString = GainString & ";" & GainArray(j)
            End If
            ' Stops after index 9, so at most ten entries survive.
            If j = 9 Then check = True
        End While
    End Sub

End Module
