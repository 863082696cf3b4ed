' Writes per-step simulation state to caller-supplied text writers: one readable block per step,
' plus many single-line, space- or comma-separated records meant for plotting. Each public writer
' takes the same inputs: an open StreamWriter, the SystemCls holding the VTVR link and the
' ITIR/ITVR link arrays, the time and the step number. Most writers build one string from link and
' terminal properties and write it only when a flag holds, usually
' SystemObj.InterferenceEventFlag, so files list only steps that meet that condition. The private
' helpers write the blocks for WriteOneStepSystemStatus. PrintAntennaPattern stands alone and
' builds its own antennas and output file.
Imports System.IO
Module DebugLog

    ''' <summary>
    ''' Writes one full readable block for the step: a separator, time and step, then the VTVR link,
    ''' then an ITIR and an ITVR section for each interferer. The caller owns the writer, opening it
    ''' before the first step and closing it after the last. Time and step are joined with &amp;, so
    ''' they use the thread's current culture, not culture_enUS as the budget lines do.
    ''' </summary>
    Public Sub WriteOneStepSystemStatus(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)
        file.WriteLine("--------------------------")
        file.WriteLine("time: " & time)
        file.WriteLine("Step number: " & istep)
        file.WriteLine(" ")

        ' The header's form depends on the receiver's player type. The first list prints both IDs
        ' and the second prints only the receiver's. Any other type gets no header line, but the
        ' position, visibility and budget lines below are still written.
        Select Case SystemObj.VTVRLink.Receiver.PlayerType
            Case "SAT", "ES", "EXT"
                file.WriteLine("| VTVR Link | Transmitter: " + SystemObj.VTVRLink.Transmitter.PlayerID + "    Receiver: " + SystemObj.VTVRLink.Receiver.PlayerID)
            Case "PS", "FSS", "AIRPLANE", "RADAR"
                file.WriteLine("| VTVR Link | Receiver:    " + SystemObj.VTVRLink.Receiver.PlayerID)
        End Select
        ' Positions and visibility are written for every step, whether or not an interference
        ' event occurs, so the block always shows where both terminals were.
        WriteDynamicInfo(file, SystemObj.VTVRLink)
        WriteVisibilityInfo(file, SystemObj.VTVRLink)
        ' The full VTVR budget depends on the system-wide interference flag, not on a flag on the
        ' link. When the flag is clear, one marker line takes its place, so a reader can find
        ' event steps by searching for the budget heading.
        If SystemObj.InterferenceEventFlag = True Then
            WriteVTVRLinkBudget(file, SystemObj.VTVRLink)
        Else
            file.WriteLine("NO INTERFERENCE EVENT")
        End If


        ' Runs once per interferer. ITIRLink(i) and ITVRLink(i) are read with the same index, so
        ' both must hold at least NumberofInterferer entries. When NumberofInterferer is zero the
        ' loop is skipped and only the VTVR section is written. For NumberofInterferer = 2 the
        ' sections are labelled #1 and #2 because i + 1 is printed.
        For i As Integer = 0 To SystemObj.NumberofInterferer - 1
            file.WriteLine(" ")
            ' Here the header depends on the transmitter's player type, not the receiver's as in
            ' the VTVR case. The first list prints both IDs and the second prints only the
            ' transmitter's. Other types get no ITIR header.
            Select Case SystemObj.ITIRLink(i).Transmitter.PlayerType

                Case "SAT", "ES", "EXT"
                    file.WriteLine("| ITIR Link #" & (i + 1) & " | Transmitter: " & SystemObj.ITIRLink(i).Transmitter.PlayerID + "   Receiver: " + SystemObj.ITIRLink(i).Receiver.PlayerID)
                Case "FS", "HAPS", "MOBILE", "EESS"
                    file.WriteLine("| ITIR Link #" & (i + 1) & " | Transmitter: " & SystemObj.ITIRLink(i).Transmitter.PlayerID)
            End Select
            WriteDynamicInfo(file, SystemObj.ITIRLink(i))
            WriteVisibilityInfo(file, SystemObj.ITIRLink(i))
            file.WriteLine(" ")
            ' The ITVR header is written without checking player type, and ITVR gets no position
            ' lines. WriteVisibilityInfo writes only visibility for an ITVR link.
            file.WriteLine("| ITVR Link #" & (i + 1) & " | Transmitter: " & SystemObj.ITVRLink(i).Transmitter.PlayerID + "    Receiver: " + SystemObj.ITVRLink(i).Receiver.PlayerID)
            WriteVisibilityInfo(file, SystemObj.ITVRLink(i))
            ' Each ITVR budget depends on its own link's InterferenceEventFlag. One interferer's
            ' budget can therefore appear while another's does not, and nothing is printed in its
            ' place.
            If SystemObj.ITVRLink(i).InterferenceEventFlag Then
                WriteITVRLinkBudget(file, SystemObj.ITVRLink(i))
            End If
        Next

    End Sub
    ''' <summary>
    ''' Writes two lines, transmitter then receiver, each with the three Position components
    ''' followed by longitude, latitude and altitude. Values are joined with &amp;, so their number
    ''' format follows the current culture.
    ''' </summary>
    Private Sub WriteDynamicInfo(ByRef file As StreamWriter, LinkObj As LinkCls)

        Dim tempTX As TransmitterCls = LinkObj.Transmitter
        Dim tempRX As ReceiverCls = LinkObj.Receiver

        ' In VB, Dim stringa(1) gives upper bound 1 and therefore two elements. Index 0 holds the
        ' transmitter line and index 1 the receiver line, and the loop below writes both because
        ' Count is 2.
        Dim stringa(1) As String
        stringa(0) = "TRANSMITTER |   X: " & tempTX.Position(0) & " Y: " & tempTX.Position(1) & " Z: " & tempTX.Position(2) & " LON: " & tempTX.Longitude & " LAT: " & tempTX.Latitude & " ALT: " & tempTX.Altitude
        stringa(1) = "RECEIVER |      X: " & tempRX.Position(0) & " Y: " & tempRX.Position(1) & " Z: " & tempRX.Position(2) & " LON: " & tempRX.Longitude & " LAT: " & tempRX.Latitude & " ALT: " & tempRX.Altitude

        For i As Integer = 0 To stringa.Count - 1
            file.WriteLine(stringa(i))
        Next

    End Sub
    ''' <summary>
    ''' Writes the visibility flag for any link. The transmission flag is written only for links
    ''' whose LinkType is not "ITVR", so the ITVR sections of the step block show visibility alone.
    ''' </summary>
    Private Sub WriteVisibilityInfo(ByRef file As StreamWriter, LinkObj As LinkCls)
        file.WriteLine("Link Visibility  " & LinkObj.LinkVisibility)
        ' The comparison is an exact, case-sensitive string match. An ITVR link whose LinkType
        ' held any other spelling would also get a transmission line.
        If LinkObj.LinkType <> "ITVR" Then
            file.WriteLine("Link Transmission  " & LinkObj.LinkTransmission)
        End If

    End Sub

    ''' <summary>
    ''' Builds the interferer-to-victim budget as an array of fixed-width lines and writes it in
    ''' order. Transmitter values come from the link's TransmitterCls, feeder loss also from the
    ''' receiver, and geometry, gain, loss and power from the LinkCls. Every number is formatted
    ''' with culture_enUS, so the decimal symbol does not change with the machine's locale.
    ''' </summary>
    Private Sub WriteITVRLinkBudget(ByRef file As StreamWriter, LinkITVR As LinkCls)

        Dim TXTemp As TransmitterCls = LinkITVR.Transmitter
        Dim RXTemp As ReceiverCls = LinkITVR.Receiver

        Dim stringa(23) As String

        stringa(0) = " "
        stringa(1) = "iTVR Link BUDGET"
        ' In the custom format "##0.000 dBW" the trailing text is literal. The value 12.3456
        ' prints as "12.346 dBW" and -3.5 as "-3.500 dBW". At least one integer digit is always
        ' shown.
        stringa(2) = "Transmitter Power level:            " & TXTemp.TXPower.ToString("##0.000 dBW", culture_enUS)
        stringa(3) = "IFIC Bandwidth:                     " & TXTemp.IFICBandwidth.ToString("###########0.00 Hz", culture_enUS)
        stringa(4) = "IFIC Power density:                 " & TXTemp.IFICPowerDensity.ToString("###0.000 dBW/Hz", culture_enUS)
        ' Cross angles are multiplied by rad2deg before formatting, and the label marks the result
        ' as degrees, so the link stores these angles in the unit that rad2deg converts from. RX
        ' cross angle below is handled the same way.
        stringa(5) = "TX Cross Angle:                     " & (LinkITVR.TXCrossAngle * rad2deg).ToString("##0.00000 deg", culture_enUS)
        stringa(6) = "TX Gain:                            " & LinkITVR.TXGain.ToString("#0.00 dBi", culture_enUS)
        stringa(7) = "Transmitter Feeder Loss:            " + TXTemp.FeederLoss.ToString("##0.00 dB", culture_enUS)
        stringa(8) = "Receiver Feeder Loss:               " + RXTemp.FeederLoss.ToString("##0.00 dB", culture_enUS)
        stringa(9) = "Polarisation Loss:                  " & TXTemp.PolarisationLoss.ToString("##0.00 dB", culture_enUS)
        stringa(10) = "Environment Loss:                   " & TXTemp.EnvAttenuation.ToString("##0.00 dB", culture_enUS)
        stringa(11) = "Space Loss:                         " & LinkITVR.SpaceLoss.ToString("##0.00 dB", culture_enUS)
        stringa(12) = "RX Cross Angle:                     " & (LinkITVR.RXCrossAngle * rad2deg).ToString("##0.00000 deg", culture_enUS)
        stringa(13) = "RX Gain:                            " & LinkITVR.RXGain.ToString("##0.00 dB", culture_enUS)
        stringa(14) = "Received power levels:              " & LinkITVR.ReceivedPower.ToString("##0.000 dBW", culture_enUS)
        stringa(15) = " "
        ' Range, range rate and Doppler use wider integer patterns. Extra "#" positions add no
        ' padding, so 1234.5 km prints as "1234.5000 km", without leading spaces.
        stringa(16) = "Range :                             " & (LinkITVR.RangeTXRX.ToString("######0.0000 km", culture_enUS))
        ' Range rate and Doppler share one line, separated by a space, for example "3.2000 km/s
        ' 15.40 kHz".
        stringa(17) = "Range Rate / Doppler:               " + (LinkITVR.RangeRateTXRX.ToString("#######0.0000 km/s", culture_enUS) & " " & LinkITVR.Doppler.ToString("#######0.00 kHz", culture_enUS))
        stringa(18) = "Doppler Rate:                       " & LinkITVR.DopplerRate.ToString("#######0.00 kHz/s", culture_enUS)
        stringa(19) = " "
        stringa(20) = "Transmitted Frequency:              " & LinkITVR.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS)
        stringa(21) = "Received Frequency:                 " & LinkITVR.ReceivedFrequency.ToString("##0.000000 GHz", culture_enUS)
        ' Data bandwidth is shown twice: in Hz from DataBandwidth and in dB from DataBandwidthdB.
        ' The two are read from separate properties, not derived from each other here. IT
        ' bandwidth on the next line follows the same pattern.
        stringa(22) = "Data Bandwidth:                     " & TXTemp.DataBandwidth.ToString("###########0.00 Hz", culture_enUS) + " " + TXTemp.DataBandwidthdB.ToString("##0.00 dB", culture_enUS)
        stringa(23) = "IT Bandwidth:                       " & TXTemp.ITBandwidth.ToString("###########0.00 Hz", culture_enUS) + " " + TXTemp.ITBandwidthdB.ToString("##0.00 dB", culture_enUS)


        ' Lines are written in index order. Empty array slots would be written as blank lines, so
        ' every index up to the bound should be assigned.
        For i As Integer = 0 To stringa.Count - 1
            file.WriteLine(stringa(i))
        Next

    End Sub

    ''' <summary>
    ''' Same layout as the ITVR budget, plus carrier and data received power and their SNRs, which
    ''' are read from the link. It has no IT bandwidth line and ends with a trailing blank line. The
    ''' TX and RX gain units are swapped relative to the ITVR version ("dB" on TX, "dBi" on RX).
    ''' </summary>
    Private Sub WriteVTVRLinkBudget(ByRef file As StreamWriter, LinkVTVR As LinkCls)

        Dim TXTemp As TransmitterCls = LinkVTVR.Transmitter
        Dim RXTemp As ReceiverCls = LinkVTVR.Receiver

        ' Upper bound 27 gives 28 lines. Index 27 is a single space, so a blank line follows the
        ' budget before the next section.
        Dim stringa(27) As String

        stringa(0) = " "
        stringa(1) = "VTVR Link BUDGET"
        stringa(2) = "Transmitter Power level:            " & TXTemp.TXPower.ToString("##0.000 dBW", culture_enUS)
        stringa(3) = "IFIC Bandwidth:                     " & TXTemp.IFICBandwidth.ToString("###########0.00 Hz", culture_enUS)
        stringa(4) = "IFIC Power density:                 " & TXTemp.IFICPowerDensity.ToString("###0.000 dBW/Hz", culture_enUS)
        stringa(5) = "TX Cross Angle:                     " & (LinkVTVR.TXCrossAngle * rad2deg).ToString("##0.00000 deg", culture_enUS)
        stringa(6) = "TX Gain:                            " & LinkVTVR.TXGain.ToString("##0.00 dB", culture_enUS)
        stringa(7) = "Transmitter Feeder Loss:            " + TXTemp.FeederLoss.ToString("##0.00 dB", culture_enUS)
        stringa(8) = "Receiver Feeder Loss:               " + RXTemp.FeederLoss.ToString("##0.00 dB", culture_enUS)
        stringa(9) = "Polarisation Loss:                  " & TXTemp.PolarisationLoss.ToString("##0.00 dB", culture_enUS)
        stringa(10) = "Environment Loss:                   " & TXTemp.EnvAttenuation.ToString("##0.00 dB", culture_enUS)
        stringa(11) = "Space Loss:                         " & LinkVTVR.SpaceLoss.ToString("##0.00 dB", culture_enUS)
        stringa(12) = "RX Cross Angle:                     " & (LinkVTVR.RXCrossAngle * rad2deg).ToString("##0.00000 deg", culture_enUS)
        stringa(13) = "RX Gain:                            " & LinkVTVR.RXGain.ToString("#0.00 dBi", culture_enUS)
        stringa(14) = "Received power levels:              " & LinkVTVR.ReceivedPower.ToString("##0.000 dBW", culture_enUS)
        ' Carrier and data received power and their SNRs exist only in this budget. The ITVR
        ' budget prints just the total received power.
        stringa(15) = "Received Carrier Power:             " & LinkVTVR.ReceivedCarrierPower.ToString("##0.000 dBW", culture_enUS)
        stringa(16) = "Receiver Data Power:                " & LinkVTVR.ReceivedDataPower.ToString("##0.000 dBW", culture_enUS)
        stringa(17) = "Received Carrier SNR:               " & LinkVTVR.CarrierSNR.ToString("##0.00 dB", culture_enUS)
        stringa(18) = "Received Data SNR:                  " & LinkVTVR.DataSNR.ToString("##0.00 dB", culture_enUS)
        stringa(19) = " "
        stringa(20) = "Range :                             " & LinkVTVR.RangeTXRX.ToString("######0.0000 km", culture_enUS)
        stringa(21) = "Range Rate / Doppler:               " + LinkVTVR.RangeRateTXRX.ToString("#######0.0000 km/s", culture_enUS) & " " & LinkVTVR.Doppler.ToString("#######0.00 kHz", culture_enUS)
        stringa(22) = "Doppler Rate:                       " & LinkVTVR.DopplerRate.ToString("#######0.00 kHz/s", culture_enUS)
        stringa(23) = " "
        stringa(24) = "Transmitted Frequency:              " & LinkVTVR.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS)
        stringa(25) = "Received Frequency:                 " & LinkVTVR.ReceivedFrequency.ToString("##0.000000 GHz", culture_enUS)
        stringa(26) = "Data Bandwidth:                     " & TXTemp.DataBandwidth.ToString("###########0.00 Hz", culture_enUS) + " " + TXTemp.DataBandwidthdB.ToString("##0.00 dB", culture_enUS)
        stringa(27) = " "

        For i As Integer = 0 To stringa.Count - 1
            file.WriteLine(stringa(i))
        Next

    End Sub

    ''' <summary>
    ''' Writes one comma-separated record per step, with no flag check. The fields are the step,
    ''' then six values (X, Y, Z, longitude, latitude, altitude) for each of four terminals: VTVR
    ''' transmitter, VTVR receiver, first ITIR transmitter and first ITIR receiver.
    ''' </summary>
    Public Sub debWriteDynamic(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver


        ' Only ITIRLink(0) is read, so at least one interferer must exist. With none, the index
        ' fails before anything is written.
        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver

        Dim stringa As String = ""

        ' Fields inside a terminal are separated by " , " and terminals by " ,, ". A CSV reader
        ' therefore sees an empty column between groups, which gives 4 x 6 + 1 data fields plus 3
        ' empty separator columns.
        stringa = istep.ToString & " , "
        stringa = stringa & TXVRTX.Position(0).ToString(culture_enUS) & " , "
        stringa = stringa & TXVRTX.Position(1).ToString(culture_enUS) & " , "
        stringa = stringa & TXVRTX.Position(2).ToString(culture_enUS) & " , "
        stringa = stringa & TXVRTX.Longitude.ToString(culture_enUS) & " , "
        stringa = stringa & TXVRTX.Latitude.ToString(culture_enUS) & " , "
        stringa = stringa & TXVRTX.Altitude.ToString(culture_enUS) & " ,, "
        stringa = stringa & TXVRRX.Position(0).ToString(culture_enUS) & " , "
        stringa = stringa & TXVRRX.Position(1).ToString(culture_enUS) & " , "
        stringa = stringa & TXVRRX.Position(2).ToString(culture_enUS) & " , "
        stringa = stringa & TXVRRX.Longitude.ToString(culture_enUS) & " , "
        stringa = stringa & TXVRRX.Latitude.ToString(culture_enUS) & " , "
        stringa = stringa & TXVRRX.Altitude.ToString(culture_enUS) & " ,, "
        stringa = stringa & TXITIRTX.Position(0).ToString(culture_enUS) & " , "
        stringa = stringa & TXITIRTX.Position(1).ToString(culture_enUS) & " , "
        stringa = stringa & TXITIRTX.Position(2).ToString(culture_enUS) & " , "
        stringa = stringa & TXITIRTX.Longitude.ToString(culture_enUS) & " , "
        stringa = stringa & TXITIRTX.Latitude.ToString(culture_enUS) & " , "
        stringa = stringa & TXITIRTX.Altitude.ToString(culture_enUS) & " ,, "
        stringa = stringa & TXITIRRX.Position(0).ToString(culture_enUS) & " , "
        stringa = stringa & TXITIRRX.Position(1).ToString(culture_enUS) & " , "
        stringa = stringa & TXITIRRX.Position(2).ToString(culture_enUS) & " , "
        stringa = stringa & TXITIRRX.Longitude.ToString(culture_enUS) & " , "
        stringa = stringa & TXITIRRX.Latitude.ToString(culture_enUS) & " , "
        ' The last field has no trailing separator, so the record ends cleanly before WriteLine.
        stringa = stringa & TXITIRRX.Altitude.ToString(culture_enUS)

        file.WriteLine(stringa)

    End Sub

    ''' <summary>
    ''' Writes the step, the VTVR receiver's Position and its FakeTXPosition on one space-separated
    ''' line, every step, with no condition. The spacing varies (two spaces between some fields, one
    ''' between others), so readers should split on runs of whitespace.
    ''' </summary>
    Public Sub debWriteSensorFakeDynamic(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As ReceiverCls = SystemObj.VTVRLink.Receiver


        Dim stringa As String = ""
        stringa = istep.ToString & "  "
        stringa = stringa & TXVRTX.Position(0).ToString(culture_enUS) & "  "
        stringa = stringa & TXVRTX.Position(1).ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.Position(2).ToString(culture_enUS) & "  "

        ' FakeTXPosition is read from the receiver object, not the transmitter, and it follows the
        ' receiver's real position on the line.
        stringa = stringa & TXVRTX.FakeTXPosition(0).ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.FakeTXPosition(1).ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.FakeTXPosition(2).ToString(culture_enUS) & "  "

        file.WriteLine(stringa)
    End Sub


    ''' <summary>
    ''' Writes the step and the VTVR receiver's beam centre every step, with latitude before
    ''' longitude, which is the reverse of the LON-then-LAT order in the readable block.
    ''' </summary>
    Public Sub debWriteSensorBeam(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As ReceiverCls = SystemObj.VTVRLink.Receiver


        Dim stringa As String = ""
        stringa = istep.ToString & "  "
        stringa = stringa & TXVRTX.BeamCentreLat.ToString(culture_enUS) & "  "
        stringa = stringa & TXVRTX.BeamCentreLon.ToString(culture_enUS) & " "


        file.WriteLine(stringa)
    End Sub

    ''' <summary>
    ''' For the first ITIR link, writes the step, the transmitter's FakeRXPosition and then its real
    ''' Position. This is the reverse of the receiver-side writer, which puts the real position
    ''' first.
    ''' </summary>
    Public Sub debWriteITSensorFakeDynamic(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter


        Dim stringa As String = ""
        stringa = istep.ToString & "  "
        stringa = stringa & TXVRTX.FakeRXPosition(0).ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.FakeRXPosition(1).ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.FakeRXPosition(2).ToString(culture_enUS) & "  "

        stringa = stringa & TXVRTX.Position(0).ToString(culture_enUS) & "  "
        stringa = stringa & TXVRTX.Position(1).ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.Position(2).ToString(culture_enUS) & "  "

        file.WriteLine(stringa)
    End Sub

    ''' <summary>
    ''' For the VTVR, first ITIR and first ITVR links, writes the range and two angle properties per
    ''' link on one line every step. The angles are scaled by rad2deg as in the budgets, and
    ''' ITIRLink(0) and ITVRLink(0) must exist.
    ''' </summary>
    Public Sub DebWriteAngleRange(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As LinkCls = SystemObj.VTVRLink
        Dim TXITIR As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""
        stringa = istep.ToString & "  "
        ' Each link adds three fields in a fixed order: range, then AngleECRXTX, then AngleTXECRX.
        ' A line therefore holds the step plus nine numbers.
        stringa = stringa & TXVRTX.RangeTXRX.ToString(culture_enUS) & "  " & (TXVRTX.AngleECRXTX * rad2deg).ToString(culture_enUS) & "  " & (TXVRTX.AngleTXECRX * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & TXITIR.RangeTXRX.ToString(culture_enUS) & "  " & (TXITIR.AngleECRXTX * rad2deg).ToString(culture_enUS) & "  " & (TXITIR.AngleTXECRX * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & TXITVR.RangeTXRX.ToString(culture_enUS) & "  " & (TXITVR.AngleECRXTX * rad2deg).ToString(culture_enUS) & "  " & (TXITVR.AngleTXECRX * rad2deg).ToString(culture_enUS) & " "
        file.WriteLine(stringa)

    End Sub

    ''' <summary>
    ''' Writes the step, two elevation values and a state code per link, and only at steps where the
    ''' VTVR or the first ITIR link is visible. Steps where neither is visible are left out of the
    ''' file.
    ''' </summary>
    Public Sub DebWriteVisibility(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As LinkCls = SystemObj.VTVRLink
        Dim TXITIR As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""
        stringa = istep.ToString & "  "
        ' Elevations come from the VTVR and ITIR links only; the ITVR link contributes a state
        ' code but no elevation.
        stringa = stringa & TXVRTX.TXElevationRX.ToString(culture_enUS) & " "
        stringa = stringa & TXITIR.TXElevationRX.ToString(culture_enUS) & " "

        ' Code 0 means not visible, 2 means visible without transmission, and 12 means visible
        ' with transmission. The three tests are exclusive, so each link adds exactly one code.
        ' For example, VTVR visible and transmitting, ITIR hidden and ITVR visible gives "... 12
        ' 0  2  ".
        If TXVRTX.LinkVisibility = False Then
            stringa = stringa & "0  "
        End If
        If TXVRTX.LinkVisibility = True And TXVRTX.LinkTransmission = False Then
            stringa = stringa & "2  "
        End If
        If TXVRTX.LinkVisibility = True And TXVRTX.LinkTransmission = True Then
            stringa = stringa & "12  "
        End If

        If TXITIR.LinkVisibility = False Then
            stringa = stringa & "0  "
        End If
        If TXITIR.LinkVisibility = True And TXITIR.LinkTransmission = False Then
            stringa = stringa & "2  "
        End If
        If TXITIR.LinkVisibility = True And TXITIR.LinkTransmission = True Then
            stringa = stringa & "12  "
        End If

        ' The ITVR link never gets code 12, because its transmission flag is not consulted here.
        ' This matches the step block, which also omits ITVR transmission.
        If TXITVR.LinkVisibility = False Then
            stringa = stringa & "0  "
        End If
        If TXITVR.LinkVisibility = True Then
            stringa = stringa & "2  "
        End If


        ' This check covers only the VTVR and ITIR links. A step where only the ITVR link is
        ' visible writes nothing.
        If TXVRTX.LinkVisibility = True Or TXITIR.LinkVisibility = True Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' Writes the step with the VTVR and first ITVR Doppler values, unscaled, on event steps only.
    ''' </summary>
    Public Sub DebWriteDoppler(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As LinkCls = SystemObj.VTVRLink
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""
        stringa = istep.ToString(culture_enUS) & "  "
        stringa = stringa & TXVRTX.Doppler.ToString(culture_enUS) & " "
        stringa = stringa & TXITVR.Doppler.ToString(culture_enUS) & " "


        ' The system-wide interference flag is the gate here, not the ITVR link's own flag.
        If SystemObj.InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' Writes the step and RXElevationTX of the first entry in the first ITVR link's MultipleLink
    ''' collection. The line is written on event steps and also when istep equals 1141.
    ''' </summary>
    Public Sub DebWriteIntEvent(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim stringa As String = ""
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)
        stringa = istep.ToString(culture_enUS) & " "
        ' MultipleLink(0) must exist, so the first ITVR link needs at least one sub-link even at
        ' steps where the line is not written.
        stringa = stringa & TXITVR.MultipleLink(0).RXElevationTX.ToString & " " & TXITVR.MultipleLink(0).RXElevationTX.ToString & " "


        If SystemObj.InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If

        ' This check is independent of the flag test above. When step 1141 is also an event step,
        ' the same line is written twice.
        If istep = 1141 Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' Writes the first ITVR link's TX and RX cross angles (scaled by rad2deg), each followed by
    ''' its gain, on event steps.
    ''' </summary>
    Public Sub debWriteCrossAngle(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As LinkCls = SystemObj.VTVRLink
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""
        stringa = istep.ToString(culture_enUS) & "  "
        stringa = stringa & (TXITVR.TXCrossAngle * rad2deg).ToString(culture_enUS) & " " & TXITVR.TXGain.ToString(culture_enUS) & " "
        stringa = stringa & (TXITVR.RXCrossAngle * rad2deg).ToString(culture_enUS) & " " & TXITVR.RXGain.ToString(culture_enUS) & " "


        If SystemObj.InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If

    End Sub
    ''' <summary>
    ''' Like the cross-angle writer, but for sub-link i of the first ITVR link, selected by the
    ''' extra parameter. The caller loops i over the valid MultipleLink indices; an index out of
    ''' range fails before any output.
    ''' </summary>
    Public Sub debWriteMultipleCrossAngle(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer, i As Integer)


        Dim TXVRTX As LinkCls = SystemObj.VTVRLink
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""
        stringa = istep.ToString(culture_enUS) & "  "
        stringa = stringa & (TXITVR.MultipleLink(i).TXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & (TXITVR.MultipleLink(i).RXCrossAngle * rad2deg).ToString(culture_enUS) & " "


        ' Output depends on the sub-link's own InterferenceEventFlag, so each sub-link's file
        ' lists only the steps where that sub-link has an event.
        If TXITVR.MultipleLink(i).InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' For sub-link i of the first ITVR link, writes TX gain, space loss and received power, gated
    ''' by that sub-link's event flag. The received power is the last field and has no trailing
    ''' space.
    ''' </summary>
    Public Sub debWriteMultipleLinkBudget(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer, i As Integer)


        Dim TXVRTX As LinkCls = SystemObj.VTVRLink
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""
        stringa = istep.ToString(culture_enUS) & "  "
        stringa = stringa & TXITVR.MultipleLink(i).TXGain.ToString(culture_enUS) & " " & TXITVR.MultipleLink(i).SpaceLoss.ToString(culture_enUS) & " "
        stringa = stringa & TXITVR.MultipleLink(i).ReceivedPower.ToString(culture_enUS)


        If TXITVR.MultipleLink(i).InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' Writes sub-link i's carrier and data fractions converted to decibels, gated by the
    ''' sub-link's event flag.
    ''' </summary>
    Public Sub debWriteMultipleFraction(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer, i As Integer)


        Dim TXVRTX As LinkCls = SystemObj.VTVRLink
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""
        stringa = istep.ToString(culture_enUS) & "  "
        ' 10 * Log10 turns a linear ratio into dB. A fraction of 0.01 prints as -20 and 1 prints
        ' as 0. A fraction of 0 gives negative infinity and a negative one gives NaN, and both are
        ' written as culture_enUS renders them.
        stringa = stringa & (10 * Math.Log10(TXITVR.MultipleLink(i).CarrierLoopIntFraction)).ToString(culture_enUS) & " " & (10 * Math.Log10(TXITVR.MultipleLink(i).DataLoopIntFraction)).ToString(culture_enUS)


        If TXITVR.MultipleLink(i).InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' On event steps, writes cross angle and gain pairs for the VTVR link (TX then RX) followed by
    ''' the same four values for the first ITVR link. The ITIR link is looked up but contributes no
    ''' field.
    ''' </summary>
    Public Sub DebWriteAngleAndGain(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As LinkCls = SystemObj.VTVRLink
        Dim TXITIR As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""
        stringa = istep.ToString(culture_enUS) & "  "
        stringa = stringa & (TXVRTX.TXCrossAngle * rad2deg).ToString(culture_enUS) & " " & TXVRTX.TXGain.ToString(culture_enUS) & " "
        stringa = stringa & (TXVRTX.RXCrossAngle * rad2deg).ToString(culture_enUS) & " " & TXVRTX.RXGain.ToString(culture_enUS) & " "

        stringa = stringa & (TXITVR.TXCrossAngle * rad2deg).ToString(culture_enUS) & " " & TXITVR.TXGain.ToString(culture_enUS) & " "
        stringa = stringa & (TXITVR.RXCrossAngle * rad2deg).ToString(culture_enUS) & " " & TXITVR.RXGain.ToString(culture_enUS) & " "

        ' One system flag gates all eight values, so VTVR values are also written only when an
        ' interference event occurs.
        If SystemObj.InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' Writes the VTVR budget as one numeric record: space loss, received frequency, RX and TX
    ''' gain, total, carrier and data received power, both SNRs, PFD and PFD excess.
    ''' </summary>
    Public Sub DebWriteVTVRLinkBudget(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As LinkCls = SystemObj.VTVRLink
        Dim TXITIR As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""
        stringa = istep.ToString & "  "

        stringa = stringa & TXVRTX.SpaceLoss.ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.ReceivedFrequency.ToString(culture_enUS) & " "

        stringa = stringa & TXVRTX.RXGain.ToString(culture_enUS) & " " & TXVRTX.TXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.ReceivedPower.ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.ReceivedCarrierPower.ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.ReceivedDataPower.ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.CarrierSNR.ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.DataSNR.ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.TXRXPFD.ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.PFDExcess.ToString(culture_enUS) & " "

        ' This writer is gated on the VTVR link's transmission flag, not on the interference flag.
        ' It records every transmitting step, whether or not an event occurs.
        If TXVRTX.LinkTransmission = True Then
            file.WriteLine(stringa)
        End If


    End Sub


    ''' <summary>
    ''' Writes the first ITVR link's budget as one record (space loss, received frequency, RX and TX
    ''' gain, received power, PFD and PFD excess) on event steps. Field order matches the VTVR
    ''' record up to received power, after which the carrier and SNR fields are absent.
    ''' </summary>
    Public Sub DebWriteITVRLinkBudget(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As LinkCls = SystemObj.VTVRLink
        Dim TXITIR As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""
        stringa = istep.ToString & "  "

        stringa = stringa & TXITVR.SpaceLoss.ToString(culture_enUS) & " "
        stringa = stringa & TXITVR.ReceivedFrequency.ToString(culture_enUS) & " "

        stringa = stringa & TXITVR.RXGain.ToString(culture_enUS) & " " & TXITVR.TXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXITVR.ReceivedPower.ToString(culture_enUS) & " "
        stringa = stringa & TXITVR.TXRXPFD.ToString(culture_enUS) & " "
        stringa = stringa & TXITVR.PFDExcess.ToString(culture_enUS) & " "

        If SystemObj.InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If

    End Sub

    Public Sub DebWriteINTERFERENCE_No(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As LinkCls = SystemObj.VTVRLink
        Dim TXITIR As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""
        stringa = istep.ToString & "  "

    End Sub

    ''' <summary>
    ''' Writes a line holding only the step number, followed by two spaces, on event steps. The
    ''' result is a list of the steps where interference occurred.
    ''' </summary>
    Public Sub DebWriteINTERFERENCE_Io(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As LinkCls = SystemObj.VTVRLink
        Dim TXITIR As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""
        stringa = istep.ToString & "  "

        If SystemObj.InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If


    End Sub

    ''' <summary>
    ''' Writes the first ITVR link's carrier and data fractions in dB on event steps. As with the
    ''' sub-link version, zero fractions produce negative infinity.
    ''' </summary>
    Public Sub DebWriteFraction(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim TXVRTX As LinkCls = SystemObj.VTVRLink
        Dim TXITIR As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVR As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""
        stringa = istep.ToString & "  "


        stringa = stringa & (10 * Math.Log10(TXITVR.CarrierLoopIntFraction)).ToString(culture_enUS) & " "
        stringa = stringa & (10 * Math.Log10(TXITVR.DataLoopIntFraction)).ToString(culture_enUS) & " "

        If SystemObj.InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' On event steps, writes one record with the step, the VTVR transmitter and receiver
    ''' positions, the first ITIR transmitter and receiver positions, and then the VTVR cross
    ''' angles, gains, space loss, received power and PFD.
    ''' </summary>
    Public Sub debWriteENDtoENDfile1(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver

        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver

        Dim TXVRTEMP As LinkCls = SystemObj.VTVRLink
        Dim TXITIRTEMP As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVRTEMP As LinkCls = SystemObj.ITVRLink(0)


        Dim stringa As String = ""
        stringa = istep.ToString & " "

        ' Positions are written as raw X, Y, Z only, with no geodetic values, in the order VTVR
        ' TX, VTVR RX, ITIR TX, ITIR RX, giving twelve coordinates.
        stringa = stringa & TXVRTX.Position(0).ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.Position(1).ToString(culture_enUS) & " "
        stringa = stringa & TXVRTX.Position(2).ToString(culture_enUS) & " "
        stringa = stringa & TXVRRX.Position(0).ToString(culture_enUS) & " "
        stringa = stringa & TXVRRX.Position(1).ToString(culture_enUS) & " "
        stringa = stringa & TXVRRX.Position(2).ToString(culture_enUS) & " "

        stringa = stringa & TXITIRTX.Position(0).ToString(culture_enUS) & " "
        stringa = stringa & TXITIRTX.Position(1).ToString(culture_enUS) & " "
        stringa = stringa & TXITIRTX.Position(2).ToString(culture_enUS) & " "
        stringa = stringa & TXITIRRX.Position(0).ToString(culture_enUS) & " "
        stringa = stringa & TXITIRRX.Position(1).ToString(culture_enUS) & " "
        stringa = stringa & TXITIRRX.Position(2).ToString(culture_enUS) & " "

        ' The RX cross angle comes before TX here, the reverse of the order in the budget blocks.
        stringa = stringa & (TXVRTEMP.RXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & (TXVRTEMP.TXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & TXVRTEMP.RXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXVRTEMP.TXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXVRTEMP.SpaceLoss.ToString(culture_enUS) & " "
        stringa = stringa & TXVRTEMP.ReceivedPower.ToString(culture_enUS) & " "

        stringa = stringa & TXVRTEMP.TXRXPFD.ToString(culture_enUS) & " "

        ' A transmission marker is appended only when the VTVR link is transmitting. Because the
        ' line is written only when the flag is set, written lines end in " 1" when transmission
        ' is on and have no marker otherwise. The leading space gives a double space before the
        ' marker.
        If TXVRTEMP.LinkTransmission = True And SystemObj.InterferenceEventFlag = False Then
            stringa = stringa + " 0"
        End If
        If TXVRTEMP.LinkTransmission = True And SystemObj.InterferenceEventFlag = True Then
            stringa = stringa + " 1"
        End If


        If SystemObj.InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If

    End Sub


    ''' <summary>
    ''' Writes first-ITVR-link values on steps where that link's own event flag is set: RX and TX
    ''' cross angles, RX and TX gain, space loss, received power, PFD, carrier and data fractions in
    ''' dB, then VTVR Doppler and ITVR Doppler.
    ''' </summary>
    Public Sub debWriteENDtoENDfile2(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver

        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver


        Dim TXVRTEMP As LinkCls = SystemObj.VTVRLink
        Dim TXITIRTEMP As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVRTEMP As LinkCls = SystemObj.ITVRLink(0)


        Dim stringa As String = ""
        stringa = istep.ToString & " "

        stringa = stringa & (TXITVRTEMP.RXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & (TXITVRTEMP.TXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.RXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.TXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.SpaceLoss.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.ReceivedPower.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.TXRXPFD.ToString(culture_enUS) & " "
        ' The dB conversion follows the same rule as elsewhere in this module: a fraction of 0.5
        ' gives about -3.01, and zero gives negative infinity.
        stringa = stringa & (10 * Math.Log10(TXITVRTEMP.CarrierLoopIntFraction)).ToString(culture_enUS) & " "
        stringa = stringa & (10 * Math.Log10(TXITVRTEMP.DataLoopIntFraction)).ToString(culture_enUS) & " "
        stringa = stringa & TXVRTEMP.Doppler.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.Doppler.ToString(culture_enUS)

        ' Gated on the ITVR link's own flag, whereas the first end-to-end file uses the system
        ' flag, so the two files may list different steps.
        If TXITVRTEMP.InterferenceEventFlag = True Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' On steps where the first ITVR link has an event, writes its carrier and data fractions in
    ''' dB, the VTVR and ITVR TXElevationRX values, and both received frequencies scaled by
    ''' 1,000,000.
    ''' </summary>
    Public Sub debWriteSPECIAL(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver

        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver


        Dim TXVRTEMP As LinkCls = SystemObj.VTVRLink
        Dim TXITIRTEMP As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVRTEMP As LinkCls = SystemObj.ITVRLink(0)


        Dim stringa As String = ""
        stringa = istep.ToString & " "


        stringa = stringa & (10 * Math.Log10(TXITVRTEMP.CarrierLoopIntFraction)).ToString(culture_enUS) & " "
        stringa = stringa & (10 * Math.Log10(TXITVRTEMP.DataLoopIntFraction)).ToString(culture_enUS) & " "

        stringa = stringa & SystemObj.VTVRLink.TXElevationRX.ToString(culture_enUS) & " "
        stringa = stringa & SystemObj.ITVRLink(0).TXElevationRX.ToString(culture_enUS) & " "

        ' The budgets print ReceivedFrequency with a GHz label, and this line multiplies it by
        ' 1,000,000, so 8.4 is written as 8400000.
        stringa = stringa & (SystemObj.VTVRLink.ReceivedFrequency * 1000000).ToString(culture_enUS) & " "
        stringa = stringa & (SystemObj.ITVRLink(0).ReceivedFrequency * 1000000).ToString(culture_enUS)


        If TXITVRTEMP.InterferenceEventFlag = True Then
            file.WriteLine(stringa)
        End If

    End Sub


    ''' <summary>
    ''' On steps where the first ITVR link has an event, writes VTVR space loss and received power
    ''' followed by the ITVR TX gain, space loss and received power.
    ''' </summary>
    Public Sub debWritetemp(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver

        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver


        Dim TXVRTEMP As LinkCls = SystemObj.VTVRLink
        Dim TXITIRTEMP As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVRTEMP As LinkCls = SystemObj.ITVRLink(0)


        Dim stringa As String = ""
        stringa = istep.ToString & " "

        stringa = stringa & TXVRTEMP.SpaceLoss.ToString(culture_enUS) & " "
        stringa = stringa & TXVRTEMP.ReceivedPower.ToString(culture_enUS) & " "

        stringa = stringa & TXITVRTEMP.TXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.SpaceLoss.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.ReceivedPower.ToString(culture_enUS) & " "

        If TXITVRTEMP.InterferenceEventFlag = True Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' On event steps, writes the VTVR receiver's FakeTXPosition, then the real positions of the
    ''' VTVR receiver and of the first ITIR transmitter and receiver. The VTVR transmitter's
    ''' position is not included.
    ''' </summary>
    Public Sub debWriteENDtoENDfile1PS(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver

        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver

        Dim TXVRTEMP As LinkCls = SystemObj.VTVRLink
        Dim TXITIRTEMP As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVRTEMP As LinkCls = SystemObj.ITVRLink(0)


        Dim stringa As String = ""
        stringa = istep.ToString & " "

        ' The fake transmitter position takes the place that the real VTVR transmitter position
        ' has in the first end-to-end file, so columns line up as twelve coordinates after the
        ' step.
        stringa = stringa & TXVRRX.FakeTXPosition(0).ToString(culture_enUS) & " "
        stringa = stringa & TXVRRX.FakeTXPosition(1).ToString(culture_enUS) & " "
        stringa = stringa & TXVRRX.FakeTXPosition(2).ToString(culture_enUS) & " "

        stringa = stringa & TXVRRX.Position(0).ToString(culture_enUS) & " "
        stringa = stringa & TXVRRX.Position(1).ToString(culture_enUS) & " "
        stringa = stringa & TXVRRX.Position(2).ToString(culture_enUS) & " "
        stringa = stringa & TXITIRTX.Position(0).ToString(culture_enUS) & " "
        stringa = stringa & TXITIRTX.Position(1).ToString(culture_enUS) & " "
        stringa = stringa & TXITIRTX.Position(2).ToString(culture_enUS) & " "
        stringa = stringa & TXITIRRX.Position(0).ToString(culture_enUS) & " "
        stringa = stringa & TXITIRRX.Position(1).ToString(culture_enUS) & " "
        stringa = stringa & TXITIRRX.Position(2).ToString(culture_enUS) & " "

        If SystemObj.InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' Produces the same record and gate as debWriteENDtoENDfile2: first ITVR link values, both
    ''' Doppler values, and output only when that link's event flag is set.
    ''' </summary>
    Public Sub debWriteENDtoENDfile2FSS(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver

        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver

        Dim TXVRTEMP As LinkCls = SystemObj.VTVRLink
        Dim TXITIRTEMP As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVRTEMP As LinkCls = SystemObj.ITVRLink(0)


        Dim stringa As String = ""
        stringa = istep.ToString & " "

        stringa = stringa & (TXITVRTEMP.RXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & (TXITVRTEMP.TXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.RXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.TXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.SpaceLoss.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.ReceivedPower.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.TXRXPFD.ToString(culture_enUS) & " "
        stringa = stringa & (10 * Math.Log10(TXITVRTEMP.CarrierLoopIntFraction)).ToString(culture_enUS) & " "
        stringa = stringa & (10 * Math.Log10(TXITVRTEMP.DataLoopIntFraction)).ToString(culture_enUS) & " "
        stringa = stringa & TXVRTEMP.Doppler.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.Doppler.ToString(culture_enUS)

        If TXITVRTEMP.InterferenceEventFlag = True Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' Writes cross angles, gains, space loss, received power and both fractions in dB for
    ''' MultipleLink(0) of the first ITVR link. It is gated on that sub-link's flag and has no PFD
    ''' or Doppler fields.
    ''' </summary>
    Public Sub debWriteENDtoENDfile2FS(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver

        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver

        Dim TXVRTEMP As LinkCls = SystemObj.VTVRLink
        Dim TXITIRTEMP As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVRTEMP As LinkCls = SystemObj.ITVRLink(0)


        Dim stringa As String = ""
        stringa = istep.ToString & " "

        stringa = stringa & (TXITVRTEMP.MultipleLink(0).RXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & (TXITVRTEMP.MultipleLink(0).TXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.MultipleLink(0).RXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.MultipleLink(0).TXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.MultipleLink(0).SpaceLoss.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.MultipleLink(0).ReceivedPower.ToString(culture_enUS) & " "
        stringa = stringa & (10 * Math.Log10(TXITVRTEMP.MultipleLink(0).CarrierLoopIntFraction)).ToString(culture_enUS) & " "
        stringa = stringa & (10 * Math.Log10(TXITVRTEMP.MultipleLink(0).DataLoopIntFraction)).ToString(culture_enUS) & " "

        ' The sub-link's own flag decides output, so steps where only a different sub-link has an
        ' event are not written here.
        If TXITVRTEMP.MultipleLink(0).InterferenceEventFlag = True Then
            file.WriteLine(stringa)
        End If

    End Sub
    ''' <summary>
    ''' Same record as the previous writer, but for MultipleLink(0) of the second ITVR link, so
    ''' ITVRLink(1) must exist.
    ''' </summary>
    Public Sub debWriteENDtoENDfile2FS2(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver

        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver

        Dim TXVRTEMP As LinkCls = SystemObj.VTVRLink
        ' Index 1 requires at least two ITVR links, or this line fails before any output.
        Dim TXITVRTEMP As LinkCls = SystemObj.ITVRLink(1)


        Dim stringa As String = ""
        stringa = istep.ToString & " "

        stringa = stringa & (TXITVRTEMP.MultipleLink(0).RXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & (TXITVRTEMP.MultipleLink(0).TXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.MultipleLink(0).RXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.MultipleLink(0).TXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.MultipleLink(0).SpaceLoss.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.MultipleLink(0).ReceivedPower.ToString(culture_enUS) & " "
        stringa = stringa & (10 * Math.Log10(TXITVRTEMP.MultipleLink(0).CarrierLoopIntFraction)).ToString(culture_enUS) & " "
        stringa = stringa & (10 * Math.Log10(TXITVRTEMP.MultipleLink(0).DataLoopIntFraction)).ToString(culture_enUS) & " "

        If TXITVRTEMP.MultipleLink(0).InterferenceEventFlag = True Then
            file.WriteLine(stringa)
        End If

    End Sub
    ''' <summary>
    ''' On event steps, writes only the step number followed by a space.
    ''' </summary>
    Public Sub debWriteENDtoENDfile3FS(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver

        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver

        Dim TXVRTEMP As LinkCls = SystemObj.VTVRLink


        Dim stringa As String = ""
        stringa = istep.ToString & " "
        If SystemObj.InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If

    End Sub
    ''' <summary>
    ''' Writes only the step number on event steps, the same output as the previous writer.
    ''' </summary>
    Public Sub debWriteENDtoENDintpars(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)


        Dim stringa As String = ""
        stringa = istep.ToString & " "
        If SystemObj.InterferenceEventFlag Then
            file.WriteLine(stringa)
        End If

    End Sub
    ''' <summary>
    ''' Writes the second ITVR link's end-to-end record, gated on that link's flag, and appends
    ''' Doppler for the VTVR link and for both ITVR links. At least two ITIR and two ITVR links must
    ''' exist.
    ''' </summary>
    Public Sub debWriteENDtoENDfile3(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver

        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver


        Dim TXVRTEMP As LinkCls = SystemObj.VTVRLink
        ' ITIRLink(1) is looked up even though no field reads it, so a system with one interferer
        ' fails here.
        Dim TXITIRTEMP As LinkCls = SystemObj.ITIRLink(1)
        Dim TXITVRTEMP As LinkCls = SystemObj.ITVRLink(1)


        Dim stringa As String = ""
        stringa = istep.ToString & " "
        stringa = stringa & (TXITVRTEMP.RXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & (TXITVRTEMP.TXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.RXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.TXGain.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.SpaceLoss.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.ReceivedPower.ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.TXRXPFD.ToString(culture_enUS) & " "
        stringa = stringa & (10 * Math.Log10(TXITVRTEMP.CarrierLoopIntFraction)).ToString(culture_enUS) & " "
        stringa = stringa & (10 * Math.Log10(TXITVRTEMP.DataLoopIntFraction)).ToString(culture_enUS) & " "
        stringa = stringa & TXVRTEMP.Doppler.ToString(culture_enUS) & " "
        ' Doppler from the first and from the second ITVR link are written side by side, so the
        ' two interferers can be compared on each event step of the second link.
        stringa = stringa & SystemObj.ITVRLink(0).Doppler.ToString(culture_enUS) & " "
        stringa = stringa & SystemObj.ITVRLink(1).Doppler.ToString(culture_enUS)

        If TXITVRTEMP.InterferenceEventFlag = True Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' Writes the first ITVR link's RX cross angle and RX gain, but only on event steps where that
    ''' angle is below 4 after scaling by rad2deg. An angle of 3.9 is written and 4.0 is not.
    ''' </summary>
    Public Sub debWriteENDtoEND_SmallAngleRX(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver

        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver


        Dim TXVRTEMP As LinkCls = SystemObj.VTVRLink
        Dim TXITIRTEMP As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVRTEMP As LinkCls = SystemObj.ITVRLink(0)


        Dim stringa As String = ""
        stringa = istep.ToString & " "


        stringa = stringa & (TXITVRTEMP.RXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.RXGain.ToString(culture_enUS) & " "


        ' VB's And evaluates both sides, so the angle is computed even when the flag is clear.
        ' Both operands are Boolean here, so the result is a logical and.
        If SystemObj.InterferenceEventFlag And (TXITVRTEMP.RXCrossAngle * rad2deg < 4) Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' Same filter and fields as the previous writer, applied to the second ITVR link, so
    ''' ITIRLink(1) and ITVRLink(1) must exist.
    ''' </summary>
    Public Sub debWriteENDtoEND_SmallAngleRX2(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver

        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver


        Dim TXVRTEMP As LinkCls = SystemObj.VTVRLink
        Dim TXITIRTEMP As LinkCls = SystemObj.ITIRLink(1)
        Dim TXITVRTEMP As LinkCls = SystemObj.ITVRLink(1)


        Dim stringa As String = ""
        stringa = istep.ToString & " "


        stringa = stringa & (TXITVRTEMP.RXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.RXGain.ToString(culture_enUS) & " "


        If SystemObj.InterferenceEventFlag And (TXITVRTEMP.RXCrossAngle * rad2deg < 4) Then
            file.WriteLine(stringa)
        End If

    End Sub
    ''' <summary>
    ''' Writes the first ITVR link's TX cross angle and TX gain on event steps where the scaled TX
    ''' angle is below 10. This threshold is wider than the RX filter's 4.
    ''' </summary>
    Public Sub debWriteENDtoEND_SmallAngleTX(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        Dim TXVRTX As TransmitterCls = SystemObj.VTVRLink.Transmitter
        Dim TXVRRX As ReceiverCls = SystemObj.VTVRLink.Receiver

        Dim TXITIRTX As TransmitterCls = SystemObj.ITIRLink(0).Transmitter
        Dim TXITIRRX As ReceiverCls = SystemObj.ITIRLink(0).Receiver


        Dim TXVRTEMP As LinkCls = SystemObj.VTVRLink
        Dim TXITIRTEMP As LinkCls = SystemObj.ITIRLink(0)
        Dim TXITVRTEMP As LinkCls = SystemObj.ITVRLink(0)


        Dim stringa As String = ""
        stringa = istep.ToString & " "


        stringa = stringa & (TXITVRTEMP.TXCrossAngle * rad2deg).ToString(culture_enUS) & " "
        stringa = stringa & TXITVRTEMP.TXGain.ToString(culture_enUS) & " "


        If SystemObj.InterferenceEventFlag And (TXITVRTEMP.TXCrossAngle * rad2deg < 10) Then
            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' On event steps, writes the first ITVR link's Slice363 index and Freq363, then Power363 at
    ''' that index for the VTVR link and for the ITVR link, and finally DoverI363.
    ''' </summary>
    Public Sub debWrite363(ByRef file As StreamWriter, SystemObj As SystemCls, time As Double, istep As Integer)

        ' The variable named TXITIRTEMP actually holds the VTVR link, so its Power363 column is
        ' the VTVR value.
        Dim TXITIRTEMP As LinkCls = SystemObj.VTVRLink
        Dim TXITVRTEMP As LinkCls = SystemObj.ITVRLink(0)

        Dim stringa As String = ""

        ' The string is built only inside the flag test, so nothing is computed on other steps.
        If SystemObj.InterferenceEventFlag Then
            stringa = istep.ToString & " "
            ' The slice index read from the ITVR link is also used to index the VTVR link's
            ' Power363, so both arrays must be long enough for that index.
            Dim is363 As Integer = TXITVRTEMP.Slice363
            stringa = stringa & is363.ToString(culture_enUS) & " "
            ' Freq363 is multiplied by 1,000,000 and labelled kHz, so 0.0001 is written as "100.00
            ' kHz".
            stringa = stringa & (TXITVRTEMP.Freq363 * 1000000).ToString("######0.00 kHz", culture_enUS) & " "
            stringa = stringa & TXITIRTEMP.Power363(is363).ToString("#####0.00 dBW", culture_enUS) & " "
            stringa = stringa & TXITVRTEMP.Power363(is363).ToString("#####0.00 dBW", culture_enUS) & " "
            stringa = stringa & TXITVRTEMP.DoverI363.ToString("#####0.00 dB", culture_enUS) & " "


            file.WriteLine(stringa)
        End If

    End Sub

    ''' <summary>
    ''' Builds two transmit antennas from one hand-filled DataTable row, identical except for the
    ''' pattern name, and samples both gains from 0 to 180 in whole steps. It writes the step and
    ''' the two gains per line to AntennaPattern.txt. It takes no inputs and does not use the
    ''' simulation state.
    ''' </summary>
    Public Sub PrintAntennaPattern()


        ' Column names carry the "TX" prefix that is also passed to AntennaCls, which reads this
        ' row using that prefix.
        Dim PSdt As New DataTable
        PSdt.Columns.Add("TXGainMaxdB")
        PSdt.Columns.Add("TXDiameter")
        PSdt.Columns.Add("TXEfficiency")
        PSdt.Columns.Add("TXAntennaPattern")
        PSdt.Columns.Add("TXUDAPointing")
        PSdt.Columns.Add("TXLN672")
        PSdt.Columns.Add("TXLF672")
        PSdt.Columns.Add("TXSurfaceAccuracy")
        PSdt.Columns.Add("TXUserAngle")
        PSdt.Columns.Add("TXUserGain")

        ' Rows.Add("") adds one row whose first column is an empty string. Columns not assigned
        ' below, such as the pointing and user-angle columns, keep their default DBNull values.
        PSdt.Rows.Add("")
        PSdt.Rows(0).Item("TXEfficiency") = "90.0"
        PSdt.Rows(0).Item("TXGainMaxdB") = "40"
        PSdt.Rows(0).Item("TXDiameter") = "1.0"
        PSdt.Rows(0).Item("TXAntennaPattern") = "Isoflux"
        PSdt.Rows(0).Item("TXLN672") = "10.0"
        PSdt.Rows(0).Item("TXLF672") = "0.0"
        PSdt.Rows(0).Item("TXSurfaceAccuracy") = "10.0"

        ' ant1 is built while the row names the Isoflux pattern. The row is then changed and ant2
        ' is built from the same row, so each antenna sees its own pattern name.
        Dim ant1 As New AntennaCls(PSdt.Rows(0), "TX")

        PSdt.Rows(0).Item("TXAntennaPattern") = "Parabolic-S.672"

        Dim ant2 As New AntennaCls(PSdt.Rows(0), "TX")

        ' Both antennas must receive the same frequency before sampling, so that the two gain
        ' columns differ only by pattern.
        ant1.SetFrequency(8.4)
        ant2.SetFrequency(8.4)

        Dim angle As Double
        Dim gain1 As Double
        Dim gain2 As Double

        ' The relative path resolves against the process's current directory, and the
        ' StreamWriter(String) constructor replaces any existing file of that name.
        Dim file As New StreamWriter("AntennaPattern.txt")
        ' The whole sweep depends on ant1's gain at angle 0. If that gain equals -99, no lines are
        ' written and an empty file is left.
        If ant1.getGain(0) <> -99 Then
            For i As Integer = 0 To 180
                ' The loop counter is divided by rad2deg, which reverses the scaling used for
                ' printed angles. Step 90 becomes 90 / rad2deg, the unit in which the link angles
                ' are stored.
                angle = i / rad2deg
                gain1 = ant1.getGain(angle)
                gain2 = ant2.getGain(angle)
                ' The integer step, not the converted angle, goes into the first column, so the
                ' file reads as step and two gains.
                file.WriteLine(i.ToString & " " & gain1.ToString(culture_enUS) & " " & gain2.ToString(culture_enUS))
            Next
        End If

        ' Closing flushes buffered lines to disk. The file stays open if getGain throws first,
        ' because there is no Using block.
        file.Close()
    End Sub


End Module
