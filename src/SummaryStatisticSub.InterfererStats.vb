' Turns one simulated scenario's per-interferer results into aligned text columns on the
' statistics form, using DevExpress color tags to show green/red status. Visibility figures come
' from SelectedVisibilityResults, and interference figures from SelectedInterferenceResults. Both
' are scaled by SimulationObj's step length and step count. The victim receiver's PlayerType picks
' the row set for every panel, so each value column must stay in the same row order as the labels
' that SetInterferenceLabel builds. UpdateInterferenceStats fills a shared 14-row buffer through
' getInterferenceStat or getInterferenceStatOneWay and joins it into up to four columns. Changing
' the interferer selection reloads only the visibility results and redraws that panel.
Partial Public Class SummaryStatisticSub
    Inherits DevExpress.XtraEditors.XtraForm

    'SimulationObj contains all the data about the simulated scenario

    'Data structure containing results of interference analysis for a single interferer
    'Data structure containing results of visibility analysis for a single interferer

    'Compute and reports statistics of visibility on the user interface
    Private Sub UpdateInterfererTransmAndVisibStats()
        ' Holds the opening color tag shared by the excess-interference label and its two values:
        ' red when any excess-interference steps exist, otherwise green.
        Dim warning_color As String

        ' A zero count gives green, so a clean run shows green rows rather than no color.
        If SelectedVisibilityResults.ITVRExcessInterference > 0 Then
            warning_color = "<color=153,0,0>"
        Else
            warning_color = "<color=0,153,0>"
        End If

        ' Step count times SimulationStep divided by 60, shown with a "min" suffix; e.g. 1200
        ' steps at a step of 5 gives 1200*5/60 = 100.00 min.
        Dim a_str_timevis As String = (SelectedVisibilityResults.ITVRVisibility * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
        ' The "%" in the custom format multiplies by 100, so the plain ratio is passed; e.g. 1200
        ' of 4800 steps gives 0.25, shown as "25.0000 %". culture_enUS fixes the decimal separator
        ' whatever the machine locale.
        Dim a_str_percvis As String = (SelectedVisibilityResults.ITVRVisibility / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)

        Dim a_str_timevisIR As String = (SelectedVisibilityResults.ITIRVisibility * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
        Dim a_str_percvisIR As String = (SelectedVisibilityResults.ITIRVisibility / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)

        ' Same minute and percentage scaling as above, applied to the VTVRContactITVRvisible
        ' count.
        Dim a_str_expliedvis As String = (SelectedVisibilityResults.VTVRContactITVRvisible * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
        Dim a_str_percexpliedvis As String = (SelectedVisibilityResults.VTVRContactITVRvisible / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)

        ' Same scaling applied to VTITVRContact; these two strings fill the "Victim RX -
        ' Interferer TX | INTERFERENCE" row.
        Dim huefrcvis As String = (SelectedVisibilityResults.VTITVRContact * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
        Dim percobrcvis As String = (SelectedVisibilityResults.VTITVRContact / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)

        ' Each of the three excess strings is wrapped in the same opening tag and closed here, so
        ' its color matches the label row.
        Dim a_str_times As String = warning_color & (SelectedVisibilityResults.ITVRExcessInterference * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS) & "</color>"
        ' This percentage is taken against VTVRContact, the victim contact count, not the total
        ' step count; e.g. 30 excess steps over 600 contact steps shows "5.0000 %".
        Dim a_str_percs As String = warning_color & (SelectedVisibilityResults.ITVRExcessInterference / SelectedVisibilityResults.VTVRContact).ToString("##0.0000 %", culture_enUS) & "</color>"
        ' Share of excess steps over all simulation steps; it is built but not placed in any
        ' column below.
        Dim a_str_percST As String = warning_color & (SelectedVisibilityResults.ITVRExcessInterference / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS) & "</color>"

        ' Each branch writes the label column (Column1) and the value columns (Column2 minutes,
        ' Column3 percent) with matching row order, so a row added to one column must be added to
        ' the others at the same position.
        Select Case SimulationObj.SystemObj.VTVRLink.Receiver.PlayerType
            Case "SAT", "EXT", "AIRPLANE", "GSO"
                ' Five rows: three visibility rows, the interference row and the colored excess
                ' row.
                Column1ITVR.Text = "Victim RX - Interferer RX | VISIBILITY" & vbCrLf _
                                 & "Active Victim RX - Interferer RX | VISIBILITY" & vbCrLf _
                                 & "Interferer TX - Interferer RX | VISIBILITY" & vbCrLf _
                                 & "Victim RX - Interferer TX | INTERFERENCE" & vbCrLf _
                                 & warning_color & "Excessive Interference w.r.t. contact time</color>"


                ' Column 2 lists minutes in the same row order as the Column1 labels.
                Column2ITVR.Text = a_str_timevis.ToString & vbCrLf _
                                 & a_str_expliedvis.ToString & vbCrLf _
                                 & a_str_timevisIR.ToString & vbCrLf _
                                 & huefrcvis.ToString & vbCrLf _
                                 & a_str_times

                ' Column 3 lists the matching percentages in the same row order.
                Column3ITVR.Text = a_str_percvis.ToString & vbCrLf _
                                 & a_str_percexpliedvis.ToString & vbCrLf _
                                 & a_str_percvisIR.ToString & vbCrLf _
                                 & percobrcvis.ToString & vbCrLf _
                                 & a_str_percs

                ' A leading line break pushes all three columns down one row for this group only,
                ' which has no PFD rows to append.
                Column1ITVR.Text = vbCrLf & Column1ITVR.Text
                Column2ITVR.Text = vbCrLf & Column2ITVR.Text
                Column3ITVR.Text = vbCrLf & Column3ITVR.Text
            ' Earth-station victims get the same five rows as the group above, plus two PFD rows
            ' and no leading blank line.
            Case "ES"
                Column1ITVR.Text = "Victim RX - Interferer RX | VISIBILITY" & vbCrLf _
                                 & "Active Victim RX - Interferer RX | VISIBILITY" & vbCrLf _
                                 & "Interferer TX - Interferer RX | VISIBILITY" & vbCrLf _
                                 & "Victim RX - Interferer TX | INTERFERENCE" & vbCrLf _
                                 & warning_color & "Excessive Interference w.r.t. contact time</color>"


                Column2ITVR.Text = a_str_timevis.ToString & vbCrLf _
                                 & a_str_expliedvis.ToString & vbCrLf _
                                 & a_str_timevisIR.ToString & vbCrLf _
                                 & huefrcvis.ToString & vbCrLf _
                                 & a_str_times

                Column3ITVR.Text = a_str_percvis.ToString & vbCrLf _
                                 & a_str_percexpliedvis.ToString & vbCrLf _
                                 & a_str_percvisIR.ToString & vbCrLf _
                                 & percobrcvis.ToString & vbCrLf _
                                 & a_str_percs

                ' These two appended labels line up with the two PFD values appended to Column2;
                ' Column3 gets nothing, so its text ends two rows earlier.
                Column1ITVR.Text &= vbCrLf & "Max. PFD at VR due to IT " & vbCrLf _
                                 & "Max. PFD excess at VR due to IT "
                ' The two tests are complementary, so exactly one unit suffix is used. Above 10
                ' the PFD is labeled per MHz, and at or below 10 per 4 kHz, with the same number
                ' in both cases. Both values come from the ITVRLink entry at the interferer
                ' combo's current index.
                If SimulationObj.SystemObj.VTVRLink.TransmittedFrequency > 10 Then
                    Column2ITVR.Text &= vbCrLf & SimulationObj.SystemObj.ITVRLink(ChooseInterferer.SelectedIndex).PFDMax.ToString("###0.0 dBW/m2/MHz") & vbCrLf _
                                     & SimulationObj.SystemObj.ITVRLink(ChooseInterferer.SelectedIndex).PFDExcessMax.ToString("###0.0 dB")
                End If
                If SimulationObj.SystemObj.VTVRLink.TransmittedFrequency <= 10 Then
                    Column2ITVR.Text &= vbCrLf & SimulationObj.SystemObj.ITVRLink(ChooseInterferer.SelectedIndex).PFDMax.ToString("###0.0 dBW/m2/4kHz") & vbCrLf _
                                     & SimulationObj.SystemObj.ITVRLink(ChooseInterferer.SelectedIndex).PFDExcessMax.ToString("###0.0 dB")
                End If

            ' This group drops the "Active Victim RX" row, so every column has four rows before
            ' the PFD rows.
            Case "RADAR", "FSS"
                ' The values are assembled before the labels here. This works because each text is
                ' replaced outright, not appended.
                Column2ITVR.Text = a_str_expliedvis.ToString & vbCrLf _
                                & a_str_timevisIR.ToString & vbCrLf _
                                & huefrcvis.ToString & vbCrLf _
                                & a_str_times

                Column3ITVR.Text = a_str_percexpliedvis.ToString & vbCrLf _
                                & a_str_percvisIR.ToString & vbCrLf _
                                & percobrcvis.ToString & vbCrLf _
                                & a_str_percs

                ' The fourth label is renamed HARMFUL INTERFERENCE but still sits over the same
                ' excess values, a_str_times and a_str_percs.
                Column1ITVR.Text = "Victim RX - Interferer RX | VISIBILITY" & vbCrLf _
                                 & "Interferer TX - Interferer RX | VISIBILITY" & vbCrLf _
                                 & "Victim RX - Interferer TX | INTERFERENCE" & vbCrLf _
                                 & warning_color & "Victim RX - Interferer TX | HARMFUL INTERFERENCE</color>"

                ' As in the ES case, the labels gain two PFD rows, and the PFD values below go
                ' only into Column2.
                Column1ITVR.Text &= vbCrLf & "Max. PFD at VR due to IT " & vbCrLf _
                                 & "Max. PFD excess at VR due to IT "
                If SimulationObj.SystemObj.VTVRLink.TransmittedFrequency > 10 Then
                    Column2ITVR.Text &= vbCrLf & SimulationObj.SystemObj.ITVRLink(ChooseInterferer.SelectedIndex).PFDMax.ToString("###0.0 dBW/m2/MHz") & vbCrLf _
                                     & SimulationObj.SystemObj.ITVRLink(ChooseInterferer.SelectedIndex).PFDExcessMax.ToString("###0.0 dB")
                End If
                If SimulationObj.SystemObj.VTVRLink.TransmittedFrequency <= 10 Then
                    Column2ITVR.Text &= vbCrLf & SimulationObj.SystemObj.ITVRLink(ChooseInterferer.SelectedIndex).PFDMax.ToString("###0.0 dBW/m2/4kHz") & vbCrLf _
                                     & SimulationObj.SystemObj.ITVRLink(ChooseInterferer.SelectedIndex).PFDExcessMax.ToString("###0.0 dB")
                End If

            ' Same four-row layout as RADAR/FSS, but without the PFD rows.
            Case "PS", "AIRBORNE"
                'This part is changed for new ESPS object class
                Column2ITVR.Text = a_str_expliedvis.ToString & vbCrLf _
                                 & a_str_timevisIR.ToString & vbCrLf _
                                 & huefrcvis.ToString & vbCrLf _
                                 & a_str_times

                Column3ITVR.Text = a_str_percexpliedvis.ToString & vbCrLf _
                                 & a_str_percvisIR.ToString & vbCrLf _
                                 & percobrcvis.ToString & vbCrLf _
                                 & a_str_percs

                ' Player types not listed in any Case leave all three columns unchanged from the
                ' previous call.
                Column1ITVR.Text = "Victim RX - Interferer RX | VISIBILITY" & vbCrLf _
                                 & "Interferer TX - Interferer RX | VISIBILITY" & vbCrLf _
                                 & "Victim RX - Interferer TX | INTERFERENCE" & vbCrLf _
                                 & warning_color & "Victim RX - Interferer TX | HARMFUL INTERFERENCE</color>"

        End Select
    End Sub

    ''' <summary>
    ''' Fills lines(0..13) for one criterion of a two-way link; index selects which per-criterion
    ''' array slot is read (0 to 3 from UpdateInterferenceStats). criticValue is only displayed. The
    ''' row order must match the SAT/ES group in SetInterferenceLabel.
    ''' </summary>
    Private Sub getInterferenceStat(ByVal index As Integer, ByVal criticValue As Double, ByRef lines() As String)
        ' Percentage of victim contact steps where the criterion failed, then of all steps; e.g.
        ' 30 events over 600 contact steps is 5.0, over 4800 steps 0.625.
        Dim total_interf_perc_CT As Double = (SelectedInterferenceResults.TotalEvents(index)) / SelectedInterferenceResults.VTVRContact * 100
        Dim total_interf_perc_ST As Double = (SelectedInterferenceResults.TotalEvents(index)) / SimulationObj.NumberOfStep * 100
        ' The sign is flipped so a positive value means the criterion was exceeded; e.g. MarginMin
        ' -2.5 gives 2.5, which later turns rows red.
        Dim marginmin As Double = -SelectedInterferenceResults.MarginMin(index)

        Dim nb As Integer = SelectedInterferenceResults.NumberOfBurst(index)
        ' Counts of steps become durations by multiplying by SimulationStep; burst_len is the
        ' total over all events, not a single burst.
        Dim burst_len As Double = SelectedInterferenceResults.TotalEvents(index) * SimulationObj.SimulationStep
        Dim minburst_len As Double = SelectedInterferenceResults.MinLengthBurst(index) * SimulationObj.SimulationStep
        Dim maxburst_len As Double = SelectedInterferenceResults.MaxLengthBurst(index) * SimulationObj.SimulationStep
        Dim avgburst_len As Double

        ' With no bursts the division is skipped and the total is used instead, which is 0 events
        ' times the step.
        If SelectedInterferenceResults.NumberOfBurst(index) > 0 Then
            avgburst_len = (SelectedInterferenceResults.TotalEvents(index) / SelectedInterferenceResults.NumberOfBurst(index)) * SimulationObj.SimulationStep
        Else
            avgburst_len = SelectedInterferenceResults.TotalEvents(index) * SimulationObj.SimulationStep
        End If

        Dim ngap As Integer = SelectedInterferenceResults.NumberOfGaps(index)
        Dim mingap_len As Double = SelectedInterferenceResults.MinLengthGap(index) * SimulationObj.SimulationStep
        Dim maxgap_len As Double = SelectedInterferenceResults.MaxLengthGap(index) * SimulationObj.SimulationStep
        Dim avggap_len As Double

        ' Average gap length, with the same zero-count fallback as bursts.
        If SelectedInterferenceResults.NumberOfGaps(index) <> 0 Then
            avggap_len = (SelectedInterferenceResults.TotalGaps(index) / SelectedInterferenceResults.NumberOfGaps(index)) * SimulationObj.SimulationStep
        Else
            avggap_len = SelectedInterferenceResults.TotalGaps(index) * CInt(SimulationObj.SimulationStep)
        End If

        ' Steps of one or more give whole-second durations via CInt. VB's CInt rounds half to
        ' even, so 7.5 becomes 8 and 6.5 becomes 6. Shorter steps keep four decimals so sub-second
        ' events are not rounded to 0.
        If SimulationObj.SimulationStep >= 1 Then

            ' Every value is right-aligned in 20 characters so the columns line up; the literal
            ' spaces in each format add fixed padding around the number.
            lines(0) = criticValue.ToString(" ###0.00   ", culture_enUS).PadLeft(20)
            lines(1) = total_interf_perc_CT.ToString(" ###0.0000 ", culture_enUS).PadLeft(20)
            lines(2) = total_interf_perc_ST.ToString(" ###0.0000 ", culture_enUS).PadLeft(20)
            lines(3) = marginmin.ToString(" ###0.00   ", culture_enUS).PadLeft(20)
            lines(4) = ""
            lines(5) = nb.ToString(" #######0   ", culture_enUS).PadLeft(20)
            lines(6) = CInt(burst_len).ToString(" #######0   ", culture_enUS).PadLeft(20)
            lines(7) = CInt(minburst_len).ToString(" #######0   ", culture_enUS).PadLeft(20)
            lines(8) = CInt(maxburst_len).ToString(" #######0   ", culture_enUS).PadLeft(20)
            ' The average stays a Double, and the integer format rounds it for display.
            lines(9) = avgburst_len.ToString(" #######0   ", culture_enUS).PadLeft(20)
            lines(10) = ""
            lines(11) = ngap.ToString(" #######0   ", culture_enUS).PadLeft(20)
            lines(12) = CInt(mingap_len).ToString(" #######0   ", culture_enUS).PadLeft(20)
            lines(13) = CInt(maxgap_len).ToString(" #######0   ", culture_enUS).PadLeft(20)
        Else

            ' The first four rows are formatted exactly as in the whole-second branch; only the
            ' duration rows differ.
            lines(0) = criticValue.ToString(" ###0.00   ", culture_enUS).PadLeft(20)
            lines(1) = total_interf_perc_CT.ToString(" ###0.0000 ", culture_enUS).PadLeft(20)
            lines(2) = total_interf_perc_ST.ToString(" ###0.0000 ", culture_enUS).PadLeft(20)
            lines(3) = marginmin.ToString(" ###0.00   ", culture_enUS).PadLeft(20)
            lines(4) = ""
            lines(5) = nb.ToString(" ######0    ", culture_enUS).PadLeft(20)
            ' Durations keep fractional seconds here.
            lines(6) = burst_len.ToString("###0.0000   ", culture_enUS).PadLeft(20)
            lines(7) = minburst_len.ToString("###0.0000   ", culture_enUS).PadLeft(20)
            lines(8) = maxburst_len.ToString("###0.0000   ", culture_enUS).PadLeft(20)
            lines(9) = avgburst_len.ToString("###0.0000   ", culture_enUS).PadLeft(20)
            lines(10) = ""
            lines(11) = ngap.ToString(" ######0    ", culture_enUS).PadLeft(20)
            lines(12) = mingap_len.ToString("###0.0000   ", culture_enUS).PadLeft(20)
            lines(13) = maxgap_len.ToString("###0.0000   ", culture_enUS).PadLeft(20)

        End If

        ' Only the three criterion rows (both percentages and the excess) are colored; the burst
        ' and gap rows stay uncolored.
        If marginmin > 0 Then
            lines(1) = "<color=153, 0, 0>" & lines(1) & "</color>"
            lines(2) = "<color=153, 0, 0>" & lines(2) & "</color>"
            lines(3) = "<color=153, 0, 0>" & lines(3) & "</color>"

        Else
            lines(1) = "<color=0, 153, 0>" & lines(1) & "</color>"
            lines(2) = "<color=0, 153, 0>" & lines(2) & "</color>"
            lines(3) = "<color=0, 153, 0>" & lines(3) & "</color>"

        End If

    End Sub

    ''' <summary>
    ''' One-way counterpart of getInterferenceStat: it always reads slot 0 and fills rows 0 to 13 in
    ''' the layout of the RADAR/FSS/AIRBORNE and PS labels. This layout has no ST percentage row but
    ''' includes the average gap.
    ''' </summary>
    Private Sub getInterferenceStatOneWay(ByVal criticValue As Double, ByVal isInMinutes As Boolean, ByRef lines() As String)
        ' With isInMinutes the step-based durations are divided by 60; e.g. 90 events at a step of
        ' 2 give 180 s, or 3.0000 min.
        Dim timefactor As Double = 1
        If isInMinutes Then
            timefactor = 60
        End If
        Dim index As Integer = 0
        ' The ST percentage is computed but not placed in any row of this layout.
        Dim total_interf_perc_CT As Double = (SelectedInterferenceResults.TotalEvents(index)) / SelectedInterferenceResults.VTVRContact * 100
        Dim total_interf_perc_ST As Double = (SelectedInterferenceResults.TotalEvents(index)) / SimulationObj.NumberOfStep * 100
        Dim marginmin As Double = -SelectedInterferenceResults.MarginMin(index)

        Dim nb As Integer = SelectedInterferenceResults.NumberOfBurst(index)
        ' Every duration below is divided by the same timefactor, so all rows share one unit,
        ' matching the [s] or [min] labels.
        Dim burst_len As Double = SelectedInterferenceResults.TotalEvents(index) * SimulationObj.SimulationStep / timefactor
        Dim minburst_len As Double = SelectedInterferenceResults.MinLengthBurst(index) * SimulationObj.SimulationStep / timefactor
        Dim maxburst_len As Double = SelectedInterferenceResults.MaxLengthBurst(index) * SimulationObj.SimulationStep / timefactor
        Dim avgburst_len As Double

        If SelectedInterferenceResults.NumberOfBurst(index) > 0 Then
            avgburst_len = (SelectedInterferenceResults.TotalEvents(index) / SelectedInterferenceResults.NumberOfBurst(index)) * SimulationObj.SimulationStep / timefactor
        Else
            avgburst_len = SelectedInterferenceResults.TotalEvents(index) * SimulationObj.SimulationStep / timefactor
        End If

        Dim ngap As Integer = SelectedInterferenceResults.NumberOfGaps(index)
        Dim mingap_len As Double = SelectedInterferenceResults.MinLengthGap(index) * SimulationObj.SimulationStep / timefactor
        Dim maxgap_len As Double = SelectedInterferenceResults.MaxLengthGap(index) * SimulationObj.SimulationStep / timefactor
        Dim avggap_len As Double

        If SelectedInterferenceResults.NumberOfGaps(index) <> 0 Then
            avggap_len = (SelectedInterferenceResults.TotalGaps(index) / SelectedInterferenceResults.NumberOfGaps(index)) * SimulationObj.SimulationStep / timefactor
        Else
            avggap_len = (SelectedInterferenceResults.TotalGaps(index)) * CInt(SimulationObj.SimulationStep) / timefactor
        End If

        ' Unlike the two-way method, durations are always shown with four decimals, whatever the
        ' step length.
        lines(0) = criticValue.ToString(" ###0.00   ", culture_enUS).PadLeft(20)
        lines(1) = total_interf_perc_CT.ToString(" ###0.0000 ", culture_enUS).PadLeft(20)
        lines(2) = marginmin.ToString(" ###0.00   ", culture_enUS).PadLeft(20)
        lines(3) = ""
        ' Row 4 is the event count, and it is colored together with the criterion rows below.
        lines(4) = nb.ToString(" #####0    ", culture_enUS).PadLeft(20)
        lines(5) = burst_len.ToString("######0.0000    ", culture_enUS).PadLeft(20)
        lines(6) = minburst_len.ToString("######0.0000    ", culture_enUS).PadLeft(20)
        lines(7) = maxburst_len.ToString("######0.0000    ", culture_enUS).PadLeft(20)
        lines(8) = avgburst_len.ToString("######0.0000    ", culture_enUS).PadLeft(20)
        lines(9) = ""
        lines(10) = ngap.ToString(" #####0    ", culture_enUS).PadLeft(20)
        lines(11) = mingap_len.ToString("######0.0000    ", culture_enUS).PadLeft(20)
        lines(12) = maxgap_len.ToString("######0.0000    ", culture_enUS).PadLeft(20)
        lines(13) = avggap_len.ToString("######0.0000    ", culture_enUS).PadLeft(20)


        ' Rows 1, 2 and 4 are red when the criterion was exceeded (marginmin > 0), else green.
        If marginmin > 0 Then
            lines(1) = "<color=153, 0, 0>" & lines(1) & "</color>"
            lines(2) = "<color=153, 0, 0>" & lines(2) & "</color>"
            lines(4) = "<color=153, 0, 0>" & lines(4) & "</color>"

        Else
            lines(1) = "<color=0, 153, 0>" & lines(1) & "</color>"
            lines(2) = "<color=0, 153, 0>" & lines(2) & "</color>"
            lines(4) = "<color=0, 153, 0>" & lines(4) & "</color>"

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds all four interference value columns for the current victim receiver type from
    ''' SelectedInterferenceResults.
    ''' </summary>
    Public Sub UpdateInterferenceStats()
        ' Has 21 slots, but only indices 0 to 13 are filled and read; each helper call overwrites
        ' all 14, so no values carry over between columns.
        Dim lines(20) As String
        ' The columns are built by appending, so they must be emptied first or a second call would
        ' double their rows.
        InterferenceColumn0.Text = ""
        InterferenceColumn1.Text = ""
        InterferenceColumn2.Text = ""
        InterferenceColumn3.Text = ""
        Select Case SimulationObj.SystemObj.VTVRLink.Receiver.PlayerType
            Case "SAT", "EXT", "AIRPLANE", "ES", "GSO"
                ' Column 0 always shows the No/Io criterion (slot 0); the loop joins rows with
                ' line breaks but adds none after row 13.
                getInterferenceStat(0, SimulationObj.SystemObj.NoverICrit, lines)
                LC0.Text = "     No/Io"
                For ctr As Integer = 0 To 13
                    InterferenceColumn0.Text &= lines(ctr)
                    If ctr < 13 Then
                        InterferenceColumn0.Text &= vbCrLf
                    End If
                Next

                ' The C/I and Es/(No+Io) columns are shown only when IFICflag and isCarrierOnly
                ' are both False; otherwise those columns and their LC headers keep whatever they
                ' held.
                If SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag = False And SimulationObj.SystemObj.VTVRLink.isCarrierOnly = False Then
                    getInterferenceStat(1, SimulationObj.SystemObj.DoverICrit, lines)
                    LC1.Text = "     C/I"
                    For ctr As Integer = 0 To 13
                        InterferenceColumn1.Text &= lines(ctr)
                        If ctr < 13 Then
                            InterferenceColumn1.Text &= vbCrLf
                        End If
                    Next

                End If

                If SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag = False And SimulationObj.SystemObj.VTVRLink.isCarrierOnly = False Then
                    ' Slot 2 holds the Es/(No+Io) criterion results.
                    getInterferenceStat(2, SimulationObj.SystemObj.EboverNoIoCrit, lines)
                    LC2.Text = "  Es/(No+Io)"
                    For ctr As Integer = 0 To 13
                        InterferenceColumn2.Text &= lines(ctr)
                        If ctr < 13 Then
                            InterferenceColumn2.Text &= vbCrLf
                        End If
                    Next

                End If

                ' Ca/(N+I) needs only IFICflag False, so carrier-only links still show this
                ' column.
                If SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag = False Then

                    getInterferenceStat(3, SimulationObj.SystemObj.CoverNICrit, lines)
                    LC3.Text = "   Ca/(N+I)"
                    For ctr As Integer = 0 To 13
                        InterferenceColumn3.Text &= lines(ctr)
                        If ctr < 13 Then
                            InterferenceColumn3.Text &= vbCrLf
                        End If
                    Next

                End If

            ' One-way receivers use a single column in seconds; the LC headers are not set here.
            Case "RADAR", "FSS", "AIRBORNE"
                getInterferenceStatOneWay(SimulationObj.SystemObj.IoCrit, False, lines)
                For ctr As Integer = 0 To 13
                    InterferenceColumn0.Text &= lines(ctr)
                    If ctr < 13 Then
                        InterferenceColumn0.Text &= vbCrLf
                    End If
                Next

            ' PS uses the same single column, but with durations in minutes to match its [min]
            ' labels.
            Case "PS"
                'this part is changed for new ESPS class
                getInterferenceStatOneWay(SimulationObj.SystemObj.IoCrit, True, lines)

                For ctr As Integer = 0 To 13
                    InterferenceColumn0.Text &= lines(ctr)
                    If ctr < 13 Then
                        InterferenceColumn0.Text &= vbCrLf
                    End If
                Next

        End Select
    End Sub

    ''' <summary>
    ''' Builds the row captions that sit beside the value columns, with 14 rows in the same order as
    ''' the matching stat method for each receiver type.
    ''' </summary>
    Private Sub SetInterferenceLabel()
        Dim lines(20) As String

        ' The ES type is grouped with the two-way types here, as it is in UpdateInterferenceStats.
        Select Case SimulationObj.SystemObj.VTVRLink.Receiver.PlayerType
            Case "SAT", "ES", "EXT", "AIRPLANE", "GSO"
                lines(0) = "OBJECTIVE CRITERION               [dB]"
                lines(1) = "Objective Criterion not met wrt CT [%]"
                lines(2) = "Objective Criterion not met wrt ST [%]"
                lines(3) = "Maximum Criterion excess          [dB]"
                lines(4) = ""
                lines(5) = "N. events with criterion NOT MET"
                lines(6) = "Total duration of events        [s]"
                lines(7) = "Shortest event duration         [s]"
                lines(8) = "Longest event duration          [s]"
                lines(9) = "Average duration of events      [s]"

                lines(10) = ""
                lines(11) = "N. events with criterion  MET"
                lines(12) = "Shortest event duration         [s]"
                lines(13) = "Longest event duration          [s]"
            ' Same rows as RADAR/FSS/AIRBORNE, with [min] units to match the isInMinutes=True call
            ' for PS.
            Case "PS"
                'this part is changed for new ESPS class
                lines(0) = "INTERF. CRITERION Io   [dBW/kHz]"
                lines(1) = "Interference Criterion not met      [%]"
                lines(2) = "Maximum Criterion excess           [dB]"
                lines(3) = ""
                lines(4) = "Number of INTERFERENCE EVENTS"
                lines(5) = "Total interference duration       [min]"
                lines(6) = "Shortest interference event       [min]"
                lines(7) = "Longest interference event        [min]"
                lines(8) = "Average duration of events        [min]"

                lines(9) = ""
                lines(10) = "Number of INTERFERENCE FREE EVENTS"
                lines(11) = "Shortest event duration           [min]"
                lines(12) = "Longest event duration            [min]"
                lines(13) = "Average event duration            [min]"
            ' Rows 0 to 13 here line up with the layout from getInterferenceStatOneWay.
            Case "RADAR", "FSS", "AIRBORNE"
                lines(0) = "INTERF. CRITERION Io  [dBW/kHz]"
                lines(1) = "Interference Criterion not met    [%]"
                lines(2) = "Maximum Criterion excess         [dB]"
                lines(3) = ""
                lines(4) = "Number of INTERFERENCE EVENTS"
                lines(5) = "Total interference duration       [s]"
                lines(6) = "Shortest interference event       [s]"
                lines(7) = "Longest interference event        [s]"
                lines(8) = "Average duration of events        [s]"

                lines(9) = ""
                lines(10) = "Number of INTERFERENCE FREE EVENTS"
                lines(11) = "Shortest event duration           [s]"
                lines(12) = "Longest event duration            [s]"
                lines(13) = "Average event duration            [s]"
        End Select

        ' Appends to the label without clearing it, so the label must be emptied first, for
        ' example by BlankInterference, or the captions repeat. For an unlisted type the slots are
        ' Nothing, which & treats as empty text, leaving only line breaks.
        For i As Integer = 0 To 13
            InterferenceLabel.Text &= lines(i)
            If (i < 13) Then
                InterferenceLabel.Text &= vbCrLf
            End If
        Next
    End Sub

    ''' <summary>
    ''' Empties every header, caption and value column so the panel shows nothing, and so the
    ''' appending builders start from empty text.
    ''' </summary>
    Private Sub BlankInterference()
        LC0.Text = ""
        LC1.Text = ""
        LC2.Text = ""
        LC3.Text = ""

        InterferenceLabel.Text = ""
        InterferenceColumn0.Text = ""
        InterferenceColumn1.Text = ""
        InterferenceColumn2.Text = ""
        InterferenceColumn3.Text = ""
    End Sub

    'This routine selects a different interfering system/link for results visualization
    Private Sub ChooseInterferer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ChooseInterferer.SelectedIndexChanged
        ' Loads the visibility results at the combo's index, which must be a valid position in
        ' SingleLinkStatisticsList. Only the visibility panel is redrawn;
        ' SelectedInterferenceResults is not changed here.
        SelectedVisibilityResults = SimulationObj.SimulationResults.SingleLinkStatisticsList.Item(ChooseInterferer.SelectedIndex)
        UpdateInterfererTransmAndVisibStats()
    End Sub
End Class
