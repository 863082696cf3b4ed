' Fills the simulation summary form with text built from a finished SimulationCls run. InitSummary
' loads the interferer and link choices, then sets the visibility statistics to the first
' single-link entry. It sets the interference statistics to either the aggregated entry or the
' lone single-link entry, and then calls the writers in turn. UpdateInterferenceCriteriaMargin and
' WriteVictimTransmAndVisibStats both read the shared SelectedInterferenceResults and
' SelectedVisibilityResults fields, so these must be assigned before those methods run. Durations
' are step counts times SimulationStep divided by 60, and percentages are step counts over
' NumberOfStep, all formatted with culture_enUS.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Partial Public Class SummaryStatisticSub
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Combo box items and ResultsInfoList entries are appended, not replaced, so each call adds to
    ''' whatever earlier calls left in them.
    ''' </summary>
    Sub InitSummary(ByRef SimulationObj_ As SimulationCls)
        SimulationObj = SimulationObj_
        ' Each interferer link gets one entry labelled with its 1-based position and transmitter
        ' PlayerID, so the third link gives "Interferer #3  " followed by its ID.
        For i = 0 To SimulationObj.SystemObj.ITVRLink.Count - 1
            Dim ItemInterferer As String = "Interferer #" & (i + 1).ToString & "  " & SimulationObj.SystemObj.ITVRLink(i).Transmitter.PlayerID
            ChooseInterferer.Properties.Items.AddRange(New Object() {ItemInterferer})
        Next
        ChooseInterferer.SelectedIndex = 0

        ' Visibility figures start from the first single-link entry, whichever link choice is set
        ' up below.
        SelectedVisibilityResults = SimulationObj.SimulationResults.SingleLinkStatisticsList(0)

        ' ResultsInfoList is kept parallel to ChooseLink's items: entry k holds the kind
        ' ("AGGREGATED", "SINGLELINK" or "SUBSET") and the index into the matching results list
        ' for item k. With more than one interferer, item 0 is the aggregate, and it is the one
        ' selected first.
        If SimulationObj.SystemObj.NumberofInterferer > 1 Then
            ChooseLink.Properties.Items.Add("AGGREGATED")
            ChooseLink.SelectedIndex = 0
            SelectedInterferenceResults = SimulationObj.SimulationResults.AggregatedStatisticsObj
            ResultsInfoList.Add(New String() {"AGGREGATED", "0"})

            ' Single-link names are read from ITVRLink at the same index, so ITVRLink must have at
            ' least as many entries as SingleLinkStatisticsList. For example, two links and one
            ' subset give the items AGGREGATED, link0, link1 and SUBSET id, with ResultsInfoList
            ' indices 0, 0, 1 and 0.
            For i = 0 To SimulationObj.SimulationResults.SingleLinkStatisticsList.Count - 1
                ChooseLink.Properties.Items.Add(SimulationObj.SystemObj.ITVRLink(i).Transmitter.PlayerID)
                ResultsInfoList.Add(New String() {"SINGLELINK", i.ToString})
            Next

            If SimulationObj.SimulationResults.SubsetAggregatedStatisticsList.Count > 0 Then
                For i = 0 To SimulationObj.SimulationResults.SubsetAggregatedStatisticsList.Count - 1
                    ChooseLink.Properties.Items.Add("SUBSET " & SimulationObj.SimulationResults.SubsetAggregatedStatisticsList(i).SubsetID.ToString)
                    ResultsInfoList.Add(New String() {"SUBSET", i.ToString})
                Next
            End If
        Else
            ' With one interferer, that link's statistics serve as the interference results, and
            ' its entry is index 0.
            ChooseLink.Properties.Items.Add(SimulationObj.SystemObj.ITVRLink(0).Transmitter.PlayerID)
            ChooseLink.SelectedIndex = 0
            SelectedInterferenceResults = SimulationObj.SimulationResults.SingleLinkStatisticsList(0)
            ResultsInfoList.Add(New String() {"SINGLELINK", "0"})
        End If

        ' With only one choice there is nothing to switch to, so the selector is disabled.
        If ChooseLink.Properties.Items.Count = 1 Then
            ChooseLink.Enabled = False
        End If

        Row1.Text = SimulationObj.NumberOfStep.ToString & " completed in " & SimulationObj.ElapsedTime.ToString("######0 s") + "  -  " + SimulationObj.InitialRunTime.ToString
        ' SimulationDuration is in days; multiplying by 86400 gives seconds and dividing by 60
        ' gives minutes, so 0.5 days shows "720.00 minutes   =  0.5 days".
        Row2.Text = (SimulationObj.SimulationDuration * 86400 / 60).ToString("#####0.00", culture_enUS) & " minutes   =  " & SimulationObj.SimulationDuration.ToString & " days"

        ' The update calls below read the selection fields set above, so they must come after the
        ' list setup.
        BlankInterference()
        SetInterferenceLabel()

        WriteVictimTransmAndVisibStats()
        UpdateInterfererTransmAndVisibStats()
        UpdateInterferenceStats()

        UpdateInterferenceCriteriaMargin()

    End Sub

    ''' <summary>
    ''' Writes up to two interference criteria rows into five label columns, appending each further
    ''' row after a line break. If the criterion count differs from the number of CT margins in the
    ''' selected results, or there are no margins, the labels keep their previous text. With no
    ''' criteria at all, the whole group is hidden.
    ''' </summary>
    Private Sub UpdateInterferenceCriteriaMargin()

        If SimulationObj.SimulationResults.IoCriterionList.Count > 0 Then
            If SimulationObj.SimulationResults.IoCriterionList.Count = SelectedInterferenceResults.MarginIoCriteriaCT.Count And SelectedInterferenceResults.MarginIoCriteriaCT.Count > 0 Then
                Dim aValue As Double

                If SimulationObj.SimulationResults.IoCriterionList.Count >= 1 Then
                    LabelMarginColumn1.Text = SimulationObj.SimulationResults.IoCriterionList(0)(0)
                    LabelMarginColumn2.Text = SimulationObj.SimulationResults.IoCriterionList(0)(1)
                    ' The third field is parsed as a number and shown with an escaped percent
                    ' sign, which, unlike a plain %, does not scale the value by 100: "0.1"
                    ' becomes "0.10 %". Assigning with = rather than += replaces any earlier text
                    ' in the first row.
                    LabelMarginColumn3.Text = CDbl(SimulationObj.SimulationResults.IoCriterionList(0)(2)).ToString("##0.00### \%", culture_enUS)
                    LabelMarginCol2Header.Text = getIoRefBWUnitMeasure(SimulationObj.SystemObj.ReferenceBW)
                    aValue = SelectedInterferenceResults.MarginIoCriteriaCT(0)
                    ' -1000000.0 marks a margin with no value, which is shown as N/A. The ST
                    ' margin is read at the same index as the CT margin.
                    If aValue <> -1000000.0 Then
                        LabelMarginColumn4.Text = aValue.ToString("##0.00 dB", culture_enUS)
                    Else
                        LabelMarginColumn4.Text = "N/A"
                    End If
                    aValue = SelectedInterferenceResults.MarginIoCriteriaST(0)
                    If aValue <> -1000000.0 Then
                        LabelMarginColumn5.Text = aValue.ToString("##0.00 dB", culture_enUS)
                    Else
                        LabelMarginColumn5.Text = "N/A"
                    End If
                End If

                ' The second row is appended only when exactly two criteria exist; criteria past
                ' the second are not displayed.
                If SimulationObj.SimulationResults.IoCriterionList.Count = 2 Then
                    LabelMarginColumn1.Text += vbCrLf + SimulationObj.SimulationResults.IoCriterionList(1)(0)
                    LabelMarginColumn2.Text += vbCrLf + SimulationObj.SimulationResults.IoCriterionList(1)(1)
                    LabelMarginColumn3.Text += vbCrLf + CDbl(SimulationObj.SimulationResults.IoCriterionList(1)(2)).ToString("##0.00### \%", culture_enUS)
                    Dim aValue2 As Double
                    aValue2 = SelectedInterferenceResults.MarginIoCriteriaCT(1)
                    If aValue2 <> -1000000.0 Then
                        LabelMarginColumn4.Text += vbCrLf + aValue2.ToString("##0.00 dB", culture_enUS)
                    Else
                        LabelMarginColumn4.Text += vbCrLf + "N/A"
                    End If
                    aValue2 = SelectedInterferenceResults.MarginIoCriteriaST(1)
                    If aValue2 <> -1000000.0 Then
                        LabelMarginColumn5.Text += vbCrLf + aValue2.ToString("##0.00 dB", culture_enUS)
                    Else
                        LabelMarginColumn5.Text += vbCrLf + "N/A"
                    End If
                End If
            End If
        Else
            LCGInterferenceCriteria.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

    End Sub

    ''' <summary>
    ''' Picks the victim-link lines by the receiver's PlayerType. A type matching no Case writes
    ''' nothing, and the three columns keep their prior text.
    ''' </summary>
    Private Sub WriteVictimTransmAndVisibStats()
        Dim VictimLink = SimulationObj.SystemObj.VTVRLink
        Dim ILink = SimulationObj.SystemObj.ITVRLink
        Select Case VictimLink.Receiver.PlayerType
            Case "PS"
                ' Contact is a step count: times SimulationStep (in seconds, since dividing by 60
                ' yields minutes) it gives minutes, and over NumberOfStep it gives a fraction that
                ' the plain % format multiplies by 100. For example, 30 contact steps out of 1000
                ' at 60 s give "30.00 min" and "3.0000 %".
                Dim TempString As String = (SelectedVisibilityResults.VTVRContact * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
                Dim TempString2 As String = (SelectedVisibilityResults.VTVRContact / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)
                Column1VTVR.Text = "Passive sensor collects measurements for"
                Column2VTVR.Text = TempString
                Column3VTVR.Text = TempString2

                ' The leading line break pushes this single row down one line.
                Column1VTVR.Text = vbCrLf + Column1VTVR.Text
                Column2VTVR.Text = vbCrLf + Column2VTVR.Text
                Column3VTVR.Text = vbCrLf + Column3VTVR.Text
            Case "FSS"
                Dim TempString As String = (SelectedVisibilityResults.VTVRContact * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
                Dim TempString2 As String = (SelectedVisibilityResults.VTVRContact / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)
                Column1VTVR.Text = "FS Station collects measurements for"
                Column2VTVR.Text = TempString
                Column3VTVR.Text = TempString2

                ' PFD rows are added to columns 1 and 2 only; column 3 keeps just the percentage.
                Column1VTVR.Text = Column1VTVR.Text + vbCrLf + "Max. PFD at VR due to VT " & vbCrLf & "Max. PFD excess "

                ' The two frequency tests are complementary, so for a non-NaN frequency exactly
                ' one unit is used: per MHz above 10, per 4 kHz at or below 10.
                If SimulationObj.SystemObj.VTVRLink.TransmittedFrequency > 10 Then
                    Column2VTVR.Text = Column2VTVR.Text + vbCrLf + VictimLink.PFDMax.ToString("###0.0 dBW/m2/MHz", culture_enUS) & vbCrLf & VictimLink.PFDExcessMax.ToString("###0.0 dB", culture_enUS)
                End If

                If SimulationObj.SystemObj.VTVRLink.TransmittedFrequency <= 10 Then
                    Column2VTVR.Text = Column2VTVR.Text + vbCrLf + VictimLink.PFDMax.ToString("###0.0 dBW/m2/4kHz", culture_enUS) & vbCrLf & VictimLink.PFDExcessMax.ToString("###0.0 dB", culture_enUS)
                End If

            Case "AIRBORNE"
                Dim TempString As String = (SelectedVisibilityResults.VTVRContact * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
                Dim TempString2 As String = (SelectedVisibilityResults.VTVRContact / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)
                Column1VTVR.Text = "Airborne Radar collects measurements for"
                Column2VTVR.Text = TempString
                Column3VTVR.Text = TempString2

                Column1VTVR.Text = vbCrLf + Column1VTVR.Text
                Column2VTVR.Text = vbCrLf + Column2VTVR.Text
                Column3VTVR.Text = vbCrLf + Column3VTVR.Text
            Case "RADAR"
                Dim TempString As String = (SelectedVisibilityResults.VTVRContact * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
                Dim TempString2 As String = (SelectedVisibilityResults.VTVRContact / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)
                Column1VTVR.Text = "Terrestrial Radar collects measurements for"
                Column2VTVR.Text = TempString
                Column3VTVR.Text = TempString2

                Column1VTVR.Text = Column1VTVR.Text + vbCrLf + "Max. PFD at VR due to VT " & vbCrLf & "Max. PFD excess "

                If SimulationObj.SystemObj.VTVRLink.TransmittedFrequency > 10 Then
                    Column2VTVR.Text = Column2VTVR.Text + vbCrLf + VictimLink.PFDMax.ToString("###0.0 dBW/m2/MHz", culture_enUS) & vbCrLf & VictimLink.PFDExcessMax.ToString("###0.0 dB", culture_enUS)
                End If

                If SimulationObj.SystemObj.VTVRLink.TransmittedFrequency <= 10 Then
                    Column2VTVR.Text = Column2VTVR.Text + vbCrLf + VictimLink.PFDMax.ToString("###0.0 dBW/m2/4kHz", culture_enUS) & vbCrLf & VictimLink.PFDExcessMax.ToString("###0.0 dB", culture_enUS)
                End If

            ' These types report two rows, visibility steps and contact (transmission) steps, each
            ' shown as minutes and as a percentage.
            Case "SAT", "ES", "EXT", "AIRPLANE", "GSO"
                Dim TempString As String = (SelectedVisibilityResults.VTVRVisibility * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
                Dim TempString2 As String = (SelectedVisibilityResults.VTVRContact * SimulationObj.SimulationStep / 60).ToString("######0.00 min", culture_enUS)
                Dim TempString3 As String = (SelectedVisibilityResults.VTVRVisibility / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)
                Dim TempString4 As String = (SelectedVisibilityResults.VTVRContact / SimulationObj.NumberOfStep).ToString("##0.0000 %", culture_enUS)

                Column1VTVR.Text = "Victim RX - Victim TX | VISIBILITY" + vbCrLf + "Victim RX - Victim TX | TRANSMISSION"
                Column2VTVR.Text = TempString + vbCrLf + TempString2
                Column3VTVR.Text = TempString3 + vbCrLf + TempString4

                ' Only an ES receiver with IFICflag off gets the PFD rows, appended with += below
                ' the two existing rows. Every other type in this Case gets the leading line break
                ' instead.
                If VictimLink.Receiver.PlayerType = "ES" And VictimLink.Receiver.IFICflag = False Then
                    Column1VTVR.Text += vbCrLf + "Max. PFD at VR due to VT " & vbCrLf & "Max. PFD excess "

                    If SimulationObj.SystemObj.VTVRLink.TransmittedFrequency > 10 Then
                        Column2VTVR.Text += vbCrLf + VictimLink.PFDMax.ToString("###0.0 dBW/m2/MHz", culture_enUS) & vbCrLf & VictimLink.PFDExcessMax.ToString("###0.0 dB", culture_enUS)
                    End If

                    If SimulationObj.SystemObj.VTVRLink.TransmittedFrequency <= 10 Then
                        Column2VTVR.Text += vbCrLf + VictimLink.PFDMax.ToString("###0.0 dBW/m2/4kHz", culture_enUS) & vbCrLf & VictimLink.PFDExcessMax.ToString("###0.0 dB", culture_enUS)
                    End If
                Else
                    Column1VTVR.Text = vbCrLf + Column1VTVR.Text
                    Column2VTVR.Text = vbCrLf + Column2VTVR.Text
                    Column3VTVR.Text = vbCrLf + Column3VTVR.Text
                End If

        End Select
    End Sub

End Class
