' Builds the chart's text for a link statistics display and turns per-step link status codes into
' time lists. UpdateAxisTitle reads ParameterToShow, ChartType, ProbabilityType and the current
' LinkObj, then writes the axis titles, the chart title, the crosshair header and the label
' patterns of Series1 to Series6. SetSelectedLink sets LinkObj and LinkIndex from the link
' chooser, so it has to run before UpdateAxisTitle for the titles to match the chosen link. The
' four time functions scan a status list and return index times SimulationStep for each step whose
' code passes a test. The tests are at least 1, at least 2, at least 3, and exactly 1.
Imports DevExpress.XtraCharts

Partial Public Class LinkStatisticsDisplay
    Inherits DevExpress.XtraEditors.XtraForm


    ' Update the axis title.
    Private Sub UpdateAxisTitle()

        ' Initialise
        Dim Title As String = ""
        ' PointFormat becomes the crosshair group header, where {A} is the point argument. Label1
        ' to Label6 feed the six series label patterns. Labels left empty still get assigned,
        ' which clears any pattern left over from an earlier call.
        Dim PointFormat As String = ""
        Dim ChartTitle As String = ""
        Dim Label1 As String = ""
        Dim Label2 As String = ""
        Dim Label3 As String = ""
        Dim Label4 As String = ""
        Dim Label5 As String = ""
        Dim Label6 As String = ""
        ' AxisTitle stays empty when no branch matches the link type. For example, "Gain" or
        ' "Angle" on an ITIR link leaves the axis title blank.
        Dim AxisTitle As String = ""


        ' The first pass sets the argument format, the base title and the base series names.
        ' Histogram and CDF charts later use these names as prefixes, while "Values" charts
        ' overwrite them. An unrecognised ParameterToShow leaves every string empty.
        Select Case ParameterToShow
            Case "Gain"
                If LinkObj.LinkType = "VTVR" Then AxisTitle = "VTVR Gain [dBi]"
                If LinkObj.LinkType = "ITVR" Then AxisTitle = "ITVR Cross Gain [dBi]"
                PointFormat = "Gain {A:  ###0.00 dBi}"
                Title = "Antenna Gain"
                Label1 = "TX Gain"
                Label2 = "RX Gain"
            Case "Angle"
                If LinkObj.LinkType = "VTVR" Then AxisTitle = "VTVR Antenna Angle [deg]"
                If LinkObj.LinkType = "ITVR" Then AxisTitle = "ITVR Antenna Cross Angle [deg]"
                PointFormat = "Angle {A:  ###0.00 deg}"
                Title = "Antenna Angle"
                Label1 = "TX Angle"
                Label2 = "RX Angle"
            Case "Elevation"
                If LinkObj.LinkType = "VTVR" Then AxisTitle = "Victim Elevation Angle [deg]"
                If LinkObj.LinkType = "ITIR" Then AxisTitle = "Interferer Elevation Angle [deg]"
                If LinkObj.LinkType = "ITVR" Then AxisTitle = "Interferer Elevation Angle [deg]"
                PointFormat = "Angle {A:  ###0.00 deg}"
                Title = "Elevation"
                Label1 = "TX Angle"
                Label2 = "RX Angle"
            Case "Space Loss"
                ' The link type is put in front as it stands, so an ITIR link gives "ITIR Space
                ' Loss [dB]".
                AxisTitle = LinkObj.LinkType + " Space Loss [dB]"
                PointFormat = "SpaceLoss {A:  ###0.00 dB}"
                Title = "Space Loss"
                Label1 = "Loss"
            Case "Received Power"
                AxisTitle = LinkObj.LinkType + " Power [dBW]"
                PointFormat = "Power {A:  ####0.00 dbW}"
                Title = "Received Power"
                Label1 = "Power"
                Label2 = "Carrier Power"
                Label3 = "Data Power"
            Case "Range"
                AxisTitle = LinkObj.LinkType + " Range [km]"
                PointFormat = "Range {A:  #####0.00 km}"
                Title = "Range"
                Label1 = "Range"
            Case "Doppler"
                AxisTitle = LinkObj.LinkType + " Doppler [kHz]"
                PointFormat = "Doppler {A:  ####0.00 kHz}"
                Title = "Doppler"
                Label1 = "Doppler"
            Case "Spectrum Fraction"
                AxisTitle = "Interference Fraction [dB]"
                PointFormat = "Fraction {A:  ###0.00 dB}"
                Title = "Power Fraction"
                Label1 = "Data Fraction"
                Label2 = "Carrier Fraction"
            Case "Position"
                AxisTitle = "Position [km]"
                PointFormat = "Position {A:  #####0.00 km}"
                Title = "Position"
                Label1 = "Transmitter X"
                Label2 = "Transmitter Y"
                Label3 = "Transmitter Z"
                Label4 = "Receiver X"
                Label5 = "Receiver Y"
                Label6 = "Receiver Z"
            Case "PFD"
                If LinkObj.LinkType = "VTVR" Then
                    ' A frequency of 10 is the switch between the per 4 kHz and per MHz reference.
                    ' For example, 8 selects 4 kHz and exactly 10 selects MHz, so the two tests
                    ' together cover every value.
                    If LinkObj.TransmittedFrequency < 10 Then
                        AxisTitle = "Victim PFD [dbW/m2/4kHz]"
                    End If
                    If LinkObj.TransmittedFrequency >= 10 Then
                        AxisTitle = "Victim PFD [dbW/m2/MHz]"
                    End If
                End If
                If LinkObj.LinkType = "ITVR" Then
                    If LinkObj.TransmittedFrequency < 10 Then
                        AxisTitle = "Interference PFD [dbW/m2/4kHz]"
                    End If
                    If LinkObj.TransmittedFrequency >= 10 Then
                        AxisTitle = "Interference PFD [dbW/m2/MHz]"
                    End If
                End If
                ' The same threshold as the axis title keeps the header unit in step with the
                ' title unit.
                PointFormat = If(LinkObj.TransmittedFrequency < 10, "PFD {A:  ####0.00 dBW/m2/4kHz}", "PFD {A:  ####0.00 dBW/m2/MHz}")
                Title = "PFD"
                Label1 = "PFD"
                Label2 = "PFD Excess"
        End Select


        ' Histogram and CDF charts plot the parameter along X, while "Values" charts put it on Y
        ' because X holds time.
        If ChartType <> "Values" Then Diagram.AxisX.Title.Text = AxisTitle
        If ChartType = "Values" Then Diagram.AxisY.Title.Text = AxisTitle

        ' In the second pass, "Values" charts replace the base names with full patterns that show
        ' the point value {V}. Histogram and CDF charts add a suffix only to Label1 and Label2, so
        ' for example "Data Power" stays a bare name with no value.
        If ChartType = "Values" Then
            ChartTitle = Title + " History"
            Select Case ParameterToShow
                Case "Gain"
                    Label1 = "TX Gain: {V: ###0.00 dBi}"
                    Label2 = "RX Gain: {V: ###0.00 dBi}"
                Case "Angle"
                    Label1 = "TX Angle: {V: ###0.00 deg}"
                    Label2 = "RX Angle: {V: ###0.00 deg}"
                Case "Elevation"
                    Label1 = "TX Angle: {V: ###0.00 deg}"
                    Label2 = "RX Angle: {V: ###0.00 deg}"
                Case "Space Loss"
                    Label1 = "Loss: {V: ###0.00 dB}"
                Case "Received Power"
                    Label1 = "Power: {V: ###0.00 dBW}"
                    Label2 = "Carrier Power: {V: ###0.00 dBW}"
                    Label3 = "Data Power: {V: ###0.00 dBW}"
                Case "Range"
                    Label1 = "Range: {V: ######0.00 km}"
                Case "Doppler"
                    Label1 = "Doppler: {V: ###0.00 kHz}"
                Case "Spectrum Fraction"
                    Label1 = "Data Fraction: {V: ###0.00 dB}"
                    Label2 = "Carrier Fraction: {V: ###0.00 dB}"
                Case "Position"
                    Label1 = "Transmitter X: {V: ######0.00 km}"
                    Label2 = "Transmitter Y: {V: ######0.00 km}"
                    Label3 = "Transmitter Z: {V: ######0.00 km}"
                    Label4 = "Receiver X: {V: ######0.00 km}"
                    Label5 = "Receiver Y: {V: ######0.00 km}"
                    Label6 = "Receiver Z: {V: ######0.00 km}"
                Case "PFD"
                    If LinkObj.TransmittedFrequency < 10 Then
                        Label1 = "PFD: {V: ###0.00 dBW/m2/4kHz}"
                    End If
                    If LinkObj.TransmittedFrequency >= 10 Then
                        Label1 = "PFD: {V: ###0.00 dBW/m2/MHz}"
                    End If
                    Label2 = "PFD excess: {V: ###0.00 dB}"
            End Select

        ElseIf ChartType = "Histogram" Then
            Select Case ProbabilityType
                Case "Absolute"
                    ' Counts are shown without a format, so they appear as plain numbers.
                    Label1 = Label1 + " Occurrances: {V}"
                    Label2 = Label2 + " Occurrances: {V}"
                    ChartTitle = Title + " Histogram"
                Case "Total"
                    ' The backslash makes % print as a literal sign. In a .NET custom numeric
                    ' format an unescaped % would multiply the value by 100.
                    Label1 = Label1 + " Probability: {V:###0.00 \%}"
                    Label2 = Label2 + " Probability: {V:###0.00 \%}"
                    ChartTitle = Title + " Probability wrt Total Simulation Time"
                Case "Contact"
                    Label1 = Label1 + " Probability: {V:###0.00 \%}"
                    Label2 = Label2 + " Probability: {V:###0.00 \%}"
                    ChartTitle = Title + " Probability wrt Contact Time"
            End Select

        ElseIf ChartType = "CDF" Then
            ' CDF has no "Absolute" branch, so with that setting ChartTitle stays empty and the
            ' labels keep their base names. The extra optional digits show up to six decimals, for
            ' example 0.0001234 prints as 0.000123.
            Select Case ProbabilityType
                Case "Total"
                    Label1 = Label1 + " Probability: {V:###0.00#### \%}"
                    Label2 = Label2 + " Probability: {V:###0.00#### \%}"
                    ChartTitle = Title + " Cumulative Probability wrt Total Simulation Time"
                Case "Contact"
                    Label1 = Label1 + " Probability: {V:###0.00#### \%}"
                    Label2 = Label2 + " Probability: {V:###0.00#### \%}"
                    ChartTitle = Title + " Cumulative Probability wrt Contact Time"
            End Select
        End If


        ' if time on the x axis
        If ChartType = "Values" Then
            ' For "Values" charts this discards the parameter format from the first pass and uses
            ' the time argument, in days, as the header.
            PointFormat = "Time: {A:#####0.000 day}"
            Diagram.AxisX.Title.Text = "time [day]"

        ElseIf ChartType = "Histogram" Then
            ' A ProbabilityType that matches none of these leaves the Y title set by an earlier
            ' call.
            If ProbabilityType = "Absolute" Then Diagram.AxisY.Title.Text = "Occurrances"
            If ProbabilityType = "Total" Then Diagram.AxisY.Title.Text = "Probability [%]"
            If ProbabilityType = "Contact" Then Diagram.AxisY.Title.Text = "Probability [%]"

        ElseIf ChartType = "CDF" Then
            Diagram.AxisY.Title.Text = "Probability [%]"

        End If

        ' Every path reaches this point, so the header is always replaced, even by an empty
        ' string.
        Chart.CrosshairOptions.GroupHeaderPattern = PointFormat

        ' Chart.Titles must already hold at least one title, or indexing element 0 fails.
        Chart.Titles(0).Text = ChartTitle

        ' All six series are assigned on each call, so series with nothing to show lose their old
        ' patterns.
        Series1.CrosshairLabelPattern = Label1
        Series2.CrosshairLabelPattern = Label2
        Series3.CrosshairLabelPattern = Label3
        Series4.CrosshairLabelPattern = Label4
        Series5.CrosshairLabelPattern = Label5
        Series6.CrosshairLabelPattern = Label6

    End Sub


    ' Get Link Visibility Time.
    Private Function getVisibilityTime(LinkStatus As List(Of Byte)) As List(Of Single)

        ' Initialise
        getVisibilityTime = New List(Of Single)

        ' For each time-step.
        For i As Integer = 0 To LinkStatus.Count - 1

            ' If Link Status is 1, 2 or 3, then add time-step to list.
            If LinkStatus(i) >= 1 Then getVisibilityTime.Add(i * CSng(SimulationObj.SimulationStep))

        Next i

    End Function


    ' Get Link Transmission Time.
    Private Function getTransmissionTime(LinkStatus As List(Of Byte)) As List(Of Single)

        ' Initialise
        getTransmissionTime = New List(Of Single)

        ' For each time-step.
        For i As Integer = 0 To LinkStatus.Count - 1

            ' If Link Status is 2 or 3, then add time-step to list.
            If LinkStatus(i) >= 2 Then getTransmissionTime.Add(i * CSng(SimulationObj.SimulationStep))

        Next i

    End Function


    ' Get Link Interference Time.
    Private Function getInterferenceTime(LinkStatus As List(Of Byte)) As List(Of Single)

        ' Initialise
        getInterferenceTime = New List(Of Single)

        ' For each time-step.
        For i As Integer = 0 To LinkStatus.Count - 1

            ' If Link Status is 3, then add time-step to list.
            If LinkStatus(i) >= 3 Then getInterferenceTime.Add(i * CSng(SimulationObj.SimulationStep))

        Next i

    End Function


    ' Get Link Visibility Time without Transmission.
    Private Function getVisibilityNoTransmissionTime(LinkStatus As List(Of Byte)) As List(Of Single)

        ' Initialise
        getVisibilityNoTransmissionTime = New List(Of Single)

        ' For each time-step.
        For i As Integer = 0 To LinkStatus.Count - 1

            ' If Link Status is 1, then add time-step to list.
            If LinkStatus(i) = 1 Then getVisibilityNoTransmissionTime.Add(i * CSng(SimulationObj.SimulationStep))

        Next i

    End Function


    ' Set Selected Link.
    Private Sub SetSelectedLink()

        ' Get selected index.
        Dim index As Integer = ChooseLink.SelectedIndex

        ' If VTVR Link then Link Obj  = VTVR Link.
        If index = 0 Then
            ' Position 0 in the chooser is the single VTVR link. This branch leaves LinkIndex at
            ' whatever value it had before.
            LinkObj = SimulationObj.SystemObj.VTVRLink
        End If

        ' Else if ITIR or ITVR Link.
        If index > 0 Then

            ' index minus twice Floor(index/2) is index mod 2. Odd positions map to ITIR links: 1
            ' gives ITIR(0) and 3 gives ITIR(1). A negative index, meaning no selection, skips
            ' both branches and leaves LinkObj unchanged.
            If index - CInt(Math.Floor((index / 2)) * 2) = 1 Then
                LinkIndex = CInt(Math.Floor((index / 2)))
                LinkObj = SimulationObj.SystemObj.ITIRLink(LinkIndex)
            End If

            ' Even positions above 0 map to ITVR links, so the chooser alternates VTVR, ITIR0,
            ' ITVR0, ITIR1, ITVR1 and so on.
            If index - CInt(Math.Floor((index / 2)) * 2) = 0 Then
                ' One is subtracted because position 2 is the first ITVR link. For example, 2
                ' gives ITVR(0) and 4 gives ITVR(1).
                LinkIndex = CInt(Math.Floor((index / 2))) - 1
                LinkObj = SimulationObj.SystemObj.ITVRLink(LinkIndex)
            End If

        End If

    End Sub


End Class
