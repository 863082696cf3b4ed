' Fills DevExpress chart series with time-series, cumulative and histogram points for one link of
' a simulation, and handles the form's controls that choose the link, the parameter, the chart
' type and the probability reference. The handlers share form state through ParameterToShow,
' ChartType, ProbabilityType and PreviousProbabilityType. Each handler updates that state first,
' then calls DrawSeries, then rescales with AdjustChartScaleALL or AdjustChartScaleYAxis. Choosing
' a link runs AnalyzeAvailability before redrawing. It hides the parameter buttons whose data the
' link did not store and blanks ParameterToShow if that parameter is gone. The point-filling
' routines wrap their additions in BeginUpdate/EndUpdate so the chart refreshes once per batch.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors

Partial Public Class LinkStatisticsDisplay
    Inherits XtraForm


    ''' <summary>
    ''' update time series wave values
    ''' </summary>
    ''' <param name="arrayx"></param>
    ''' <param name="arrayy"></param>
    ''' <param name="seriesObj"></param>
    ''' <remarks></remarks>
    Private Sub UpdateTimeSeriesValues(arrayx As List(Of Single), arrayy As List(Of Single), ByRef seriesObj As Series)
        ' Update the series.
        seriesObj.Points.BeginUpdate()
        ' isSubset is a field, and these checks can only clear it, never set it. A window that is
        ' reversed, starts below zero or ends past SimulationDuration turns day filtering off, and
        ' it stays off on later calls. For example, StartDay 5 with EndDay 3 plots every point.
        If StartDay > EndDay Then
            isSubset = False
        End If
        If StartDay < 0 Then
            isSubset = False
        End If
        If EndDay > SimulationObj.SimulationDuration Then
            isSubset = False
        End If

        ' When the two lists differ in length, no points are added. Points already in the series
        ' are not removed here.
        If arrayx.Count = arrayy.Count Then
            Dim p As SeriesPoint
            For i = 0 To arrayy.Count - 1
                ' Arguments arrive in seconds and are divided by 86400 to plot in days, so 43200 s
                ' becomes 0.5.
                p = New SeriesPoint(arrayx(i) / 86400, arrayy(i))
                If isSubset Then
                    ' Both bounds are inclusive. With StartDay 1 and EndDay 2, a sample at 86400 s
                    ' (day 1.0) is kept and one at 180000 s (about 2.08) is dropped.
                    If arrayx(i) / 86400 >= StartDay And arrayx(i) / 86400 <= EndDay Then
                        seriesObj.Points.Add(p)
                    End If
                Else
                    seriesObj.Points.Add(p)
                End If

            Next

        End If
        ' Closes the BeginUpdate above. No path between them exits early, so the two always pair.
        seriesObj.Points.EndUpdate()
    End Sub
    ''' <summary>
    ''' update Cumulative  wave values
    ''' </summary>
    ''' <param name="rawData"></param>
    ''' <param name="seriesObj"></param>
    ''' <remarks></remarks>
    Private Sub UpdateCDFSeriesValues(rawData As List(Of Single), ByRef seriesObj As Series, binsize As Single, binNumber As Integer, startx As Single)
        'array of data 
        If binNumber > 1 And binsize > 0 Then
            ' These two-element arrays are replaced straight away by the ReDim below. The
            ' binNumber > 1 guard ensures each array ends up with at least two bins.
            Dim arrayiCDF() As Single = New Single(1) {}
            Dim arrayiPDF() As Single = New Single(1) {}
            ReDim arrayiCDF(binNumber - 1)
            ReDim arrayiPDF(binNumber - 1)
            ' With zero or one raw sample nothing is generated and BeginUpdate is never called, so
            ' the series keeps whatever it held.
            If rawData.Count > 1 Then
                'generate CDF
                If ProbabilityType = "Total" Then
                    ' GenerateCDF fills both arrays in place. Its normaliser is the total step
                    ' count for "Total" and the victim contact count for "Contact". For any other
                    ' ProbabilityType, such as "Absolute", both arrays stay all zero, so no point
                    ' passes the filter below.
                    GenerateCDF(rawData, arrayiCDF, arrayiPDF, binsize, binNumber, startx, SimulationObj.NumberOfStep, True)
                ElseIf ProbabilityType = "Contact" Then
                    GenerateCDF(rawData, arrayiCDF, arrayiPDF, binsize, binNumber, startx, SimulationObj.SimulationResults.getVTVRContact, True)
                End If

                ' Update the series.
                seriesObj.Points.BeginUpdate()
                ' Always true here, because the arrays were sized to binNumber, which is greater
                ' than 1.
                If arrayiCDF.Count > 1 Then
                    Dim p As SeriesPoint
                    For i = 0 To arrayiCDF.Count - 1
                        ' Only bins whose second-array value is positive become points. The x
                        ' value comes from the first array, and the y value is scaled by 100, so
                        ' 0.25 plots as 25.
                        If arrayiPDF(i) > 0 Then
                            p = New SeriesPoint(arrayiCDF(i), arrayiPDF(i) * 100.0)
                            seriesObj.Points.Add(p)
                        End If
                    Next

                End If
                seriesObj.Points.EndUpdate()
            End If
        End If

    End Sub
    ''' <summary>
    ''' update  PDF Histogram wave values
    ''' </summary>
    ''' <param name="rawData"></param>
    ''' <param name="seriesObj"></param>
    ''' <remarks></remarks>
    Private Sub UpdateHISTSeriesValues(rawData As List(Of Single), ByRef seriesObj As Series, binsize As Single, binNumber As Integer, startx As Single)
        'array of data 
        If binNumber > 1 And binsize > 0 Then
            ' Same sizing as in UpdateCDFSeriesValues: placeholder arrays are resized to binNumber
            ' bins.
            Dim arrayiCDF() As Single = New Single(1) {}
            Dim arrayiPDF() As Single = New Single(1) {}
            ReDim arrayiCDF(binNumber - 1)
            ReDim arrayiPDF(binNumber - 1)
            If rawData.Count > 1 Then
                'generate histogram
                GenerateHistogram(rawData, arrayiCDF, arrayiPDF, binsize, binNumber, startx)

                ' Bin values become percentages of all simulation steps. For example, 30 over 600
                ' steps plots as 5. Floating division by a zero count gives Infinity or NaN rather
                ' than an exception.
                If ProbabilityType = "Total" Then
                    For i = 0 To arrayiPDF.Count - 1
                        arrayiPDF(i) = arrayiPDF(i) / SimulationObj.NumberOfStep * 100
                    Next
                ElseIf ProbabilityType = "Contact" Then
                    For i = 0 To arrayiPDF.Count - 1
                        ' In "Contact" mode the divisor is the victim contact count instead of the
                        ' step count. In "Absolute" mode neither loop runs and raw bin values are
                        ' plotted.
                        arrayiPDF(i) = arrayiPDF(i) / SimulationObj.SimulationResults.getVTVRContact * 100
                    Next
                End If
                ' Update the series.
                seriesObj.Points.BeginUpdate()
                If arrayiCDF.Count > 1 Then
                    Dim p As SeriesPoint
                    For i = 0 To arrayiCDF.Count - 1
                        ' Unlike the CDF routine, every bin is plotted here, including empty ones.
                        p = New SeriesPoint(arrayiCDF(i), arrayiPDF(i))
                        seriesObj.Points.Add(p)
                    Next

                End If
                seriesObj.Points.EndUpdate()
                ' Setting BarWidth to binsize makes each bar span its bin in argument units. This
                ' applies only when the series is drawn with a BarSeriesView.
                Dim view As BarSeriesView = TryCast(seriesObj.View, BarSeriesView)
                If view IsNot Nothing Then
                    view.BarWidth = binsize
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' set the scale type as numeric format 
    ''' </summary>
    ''' <param name="SeriesObj"></param>
    ''' <remarks></remarks>
    Private Sub SetScaleNumeric(ByRef SeriesObj As Series)
        ' Both axes become plain numbers, as needed for the day-based and bin-based arguments used
        ' above.
        SeriesObj.ArgumentScaleType = ScaleType.Numerical
        SeriesObj.ValueScaleType = ScaleType.Numerical

    End Sub
    ''' <summary>
    ''' set the scale type as time format 
    ''' </summary>
    ''' <param name="SeriesObj"></param>
    ''' <remarks></remarks>
    Private Sub SetScaleDateandtime(ByRef SeriesObj As Series)
        ' Arguments stay numeric while values are treated as DateTime. Each call appends another
        ' "X" entry to ValueDataMembers, because AddRange adds to the existing collection.
        SeriesObj.ArgumentScaleType = ScaleType.Numerical
        SeriesObj.ValueScaleType = ScaleType.DateTime
        ' Specify data members to bind the series.
        SeriesObj.ArgumentDataMember = "Y"
        SeriesObj.ValueDataMembers.AddRange(New String() {"X"})

    End Sub

    ''' <summary>
    ''' init the select Link combo box
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitComboBox()
        ' The combo box order is fixed: index 0 is the victim link, then two entries per
        ' interferer i, at 2i+1 and 2i+2. This is the order the selection handler relies on
        ' through SetSelectedLink.
        Dim LinkVT = SimulationObj.SystemObj.VTVRLink
        Dim LinksITVRs As List(Of LinkCls) = SimulationObj.SystemObj.ITVRLink
        Dim LinksITIRs As List(Of LinkCls) = SimulationObj.SystemObj.ITIRLink
        Dim str As String

        str = ""
        ' A two-way victim link shows receiver and transmitter IDs. A one-way link shows only the
        ' receiver ID.
        If Not LinkVT.isOneWay Then str = "VICTIM LINK          | RX - " + LinkVT.Receiver.PlayerID.Trim + "    TX - " + LinkVT.Transmitter.PlayerID.Trim
        If LinkVT.isOneWay Then str = "VICTIM LINK          | " + LinkVT.Receiver.PlayerID.Trim

        ChooseLink.Properties.Items.Add(str)


        ' The loop count comes from ITVRLink, but ITIRLink is indexed with the same i, so it must
        ' hold at least as many entries.
        For i = 0 To LinksITVRs.Count() - 1
            ' The first entry of each pair joins the ITIR receiver with the ITVR transmitter.
            ' PadRight(3) pads the number so labels line up, for example "1  ".
            str = "INTERFERER   LINK " & CType(i + 1, String).PadRight(3) & " | RX - " + LinksITIRs(i).Receiver.PlayerID.Trim + "    TX - " + LinksITVRs(i).Transmitter.PlayerID.Trim
            ChooseLink.Properties.Items.Add(str)
            ' The second entry of each pair shows the ITVR link's own receiver and transmitter.
            str = "INTERFERENCE LINK " & CType(i + 1, String).PadRight(3) & " | RX - " + LinksITVRs(i).Receiver.PlayerID.Trim + "    TX - " + LinksITVRs(i).Transmitter.PlayerID.Trim
            ChooseLink.Properties.Items.Add(str)
        Next

        ' Selecting index 0 raises ChooseLink.SelectedIndexChanged when the index changes. That
        ' runs AnalyzeAvailability and DrawSeries for the victim link. Items are appended and
        ' never cleared here.
        ChooseLink.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' callback event for pressing parameter buttons 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Parameters_click(sender As Object, e As EventArgs) Handles Elevation.Click, SpaceLoss.Click, ReceivedPower.Click, Fraction.Click, PFD.Click, CrossAngle.Click, CrossGain.Click, Position.Click, Range.Click, Doppler.Click

        ' Every event this method handles is a SimpleButton click, so the cast succeeds. The
        ' button's Name picks the case; it is not its caption.
        Dim ButtonName As String = CType(sender, SimpleButton).Name
        ' Each case follows one pattern. It returns if the parameter is already shown, so a repeat
        ' click does not redraw. Otherwise it stores the parameter key, highlights only that
        ' button, redraws, and rescales. In Values mode only the Y axis is rescaled, which keeps
        ' the time range; other modes rescale fully.
        Select Case ButtonName
            Case "Elevation"
                If ParameterToShow = "Elevation" Then Exit Sub
                ParameterToShow = "Elevation"
                UncheckAll()
                PressedBtn(Elevation, True)
                DrawSeries()
                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If
            ' Button names differ from the stored keys here: CrossAngle stores "Angle" and
            ' CrossGain stores "Gain". AnalyzeAvailability compares against these same keys.
            Case "CrossAngle"
                If ParameterToShow = "Angle" Then Exit Sub
                ParameterToShow = "Angle"
                UncheckAll()
                PressedBtn(CrossAngle, True)
                DrawSeries()
                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If
            Case "CrossGain"
                If ParameterToShow = "Gain" Then Exit Sub
                ParameterToShow = "Gain"
                UncheckAll()
                PressedBtn(CrossGain, True)
                DrawSeries()
                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If
            Case "Position"
                If ParameterToShow = "Position" Then Exit Sub
                ParameterToShow = "Position"
                UncheckAll()
                PressedBtn(Position, True)
                DrawSeries()
                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If
            Case "Range"
                If ParameterToShow = "Range" Then Exit Sub
                ParameterToShow = "Range"
                UncheckAll()
                PressedBtn(Range, True)
                DrawSeries()
                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If
            Case "Doppler"
                If ParameterToShow = "Doppler" Then Exit Sub
                ParameterToShow = "Doppler"
                UncheckAll()
                PressedBtn(Doppler, True)
                DrawSeries()
                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If
            ' Multi-word keys such as "Received Power", "Spectrum Fraction" and "Space Loss"
            ' contain a space, unlike the button names.
            Case "ReceivedPower"
                If ParameterToShow = "Received Power" Then Exit Sub
                ParameterToShow = "Received Power"
                UncheckAll()
                PressedBtn(ReceivedPower, True)
                DrawSeries()
                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If
            Case "Fraction"
                If ParameterToShow = "Spectrum Fraction" Then Exit Sub
                ParameterToShow = "Spectrum Fraction"
                UncheckAll()
                PressedBtn(Fraction, True)
                DrawSeries()
                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If
            Case "SpaceLoss"
                If ParameterToShow = "Space Loss" Then Exit Sub
                ParameterToShow = "Space Loss"
                UncheckAll()
                PressedBtn(SpaceLoss, True)
                DrawSeries()
                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If
            Case "PFD"
                If ParameterToShow = "PFD" Then Exit Sub
                ParameterToShow = "PFD"
                UncheckAll()
                PressedBtn(PFD, True)
                DrawSeries()
                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' callback event for resolution   changed text 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ResolutionBox_Leave(sender As Object, e As EventArgs) Handles ResolutionBox.Leave
        ' A resolution that converts to zero is replaced by "1.00" before redrawing. Any other
        ' value is redrawn as typed, so each time the box loses focus the chart redraws.
        If CSng(TextBoxToDouble(ResolutionBox.Text)) = 0 Then
            ResolutionBox.Text = "1.00"

            DrawSeries()
        Else
            DrawSeries()
        End If
    End Sub


    ''' <summary>
    ''' True gives a SteelBlue fill with white text and no border. False gives a white fill with
    ''' slate-gray text and border. UncheckAll and the type handler depend on these two looks alone
    ''' to show which button is selected.
    ''' </summary>
    Private Sub PressedBtn(ByRef button As SimpleButton, TorF As Boolean)
        'PressedBtn(Elevation,True) to paint  the button background in color , as the defualt behaviour is seleted, so i did this way to  overwrite this behaviour 
        If TorF Then
            button.Appearance.BackColor = Color.SteelBlue
            button.Appearance.ForeColor = Color.White
            button.Appearance.BorderColor = Color.Transparent
        Else
            button.Appearance.BackColor = Color.White
            button.Appearance.ForeColor = Color.SlateGray
            button.Appearance.BorderColor = Color.SlateGray

        End If

    End Sub
    ''' <summary>
    ''' callback event for pressing the type of display buttons parameter buttons CDF Values Histogram 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Type_CheckedChanged(sender As Object, e As EventArgs) Handles Values.Click, CDF.Click, Histogram.Click
        ' As in Parameters_click, clicking the current type returns at once without redrawing.
        Dim ButtonName As String = CType(sender, SimpleButton).Name
        Select Case ButtonName
            Case "CDF"
                If ChartType = "CDF" Then Exit Sub
                ChartType = "CDF"
                PressedBtn(CDF, True)
                PressedBtn(Values, False)
                PressedBtn(Histogram, False)

                ' CDF and Histogram show the reference-time box and hide the time-series-kind box.
                ' Values does the reverse, because the reference-time handler ignores changes in
                ' Values mode.
                LCIBoxReferenceTime.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIBoxTimeSeriesKind.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                ' Index 2 is not offered for CDF. Resetting it to 0 raises SelectedIndexChanged,
                ' which redraws, so DrawSeries is called here only when no reset happens. That
                ' handler returns before rescaling in CDF mode, so the scale is adjusted here.
                If BOXReferenceTime.SelectedIndex = 2 Then
                    BOXReferenceTime.SelectedIndex = 0
                    AdjustChartScaleALL()
                Else
                    DrawSeries()
                    AdjustChartScaleALL()
                End If
            ' In Values mode ProbabilityType is left untouched, and a full rescale follows the
            ' redraw because the x axis changes from bins to days.
            Case "Values"
                If ChartType = "Values" Then Exit Sub
                ChartType = "Values"
                PressedBtn(CDF, False)
                PressedBtn(Values, True)
                PressedBtn(Histogram, False)
                LCIBoxReferenceTime.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LCIBoxTimeSeriesKind.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                DrawSeries()
                AdjustChartScaleALL()
            ' The reference-time selection is kept as it is, including index 2, so the histogram
            ' is drawn with the ProbabilityType last set by the reference-time handler.
            Case "Histogram"
                If ChartType = "Histogram" Then Exit Sub
                ChartType = "Histogram"
                PressedBtn(CDF, False)
                PressedBtn(Values, False)
                PressedBtn(Histogram, True)
                LCIBoxReferenceTime.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIBoxTimeSeriesKind.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                DrawSeries()
                AdjustChartScaleALL()
        End Select
    End Sub

    ''' <summary>
    ''' callback event for pressing time type  button Absolute Relative Contact time
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BOXReferenceTime_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BOXReferenceTime.SelectedIndexChanged
        'cdf combo box does not have this option
        If ChartType = "CDF" And BOXReferenceTime.SelectedIndex = 2 Then
            BOXReferenceTime.SelectedIndex = 0
            Exit Sub
        End If

        ' In Values mode the box is hidden, and ProbabilityType and PreviousProbabilityType are
        ' not updated.
        If ChartType = "Values" Then
            Exit Sub
        End If

        ' The index mapping is 0 to "Total", 1 to "Contact" and 2 to "Absolute". Any other index,
        ' such as -1, keeps the previous ProbabilityType.
        Select Case BOXReferenceTime.SelectedIndex
            Case 0
                ProbabilityType = "Total"
            Case 1
                ProbabilityType = "Contact"
            Case 2
                ProbabilityType = "Absolute"
        End Select

        DrawSeries()
        ' CDF mode returns before any rescale and before PreviousProbabilityType is recorded.
        ' Type_CheckedChanged rescales for CDF itself.
        If ChartType = "CDF" Then Exit Sub

        ' A full rescale happens when entering or staying in "Absolute", and when leaving it.
        ' Moving between "Total" and "Contact" keeps the current axes, since both are percentages.
        ' For example, Absolute to Total rescales, but Total to Contact does not.
        If ProbabilityType = "Absolute" Then
            AdjustChartScaleALL()

        End If
        If ProbabilityType <> "Absolute" And PreviousProbabilityType = "Absolute" Then
            AdjustChartScaleALL()

        End If

        ' Reached only when neither branch above returned, so the remembered type reflects the
        ' last non-CDF, non-Values change.
        PreviousProbabilityType = ProbabilityType

    End Sub
    ''' <summary>
    ''' analyze the links avability  collection and update the pars
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AnalyzeAvailability()
        ' The storage flags are copied from LinkObj only after SetSelectedLink runs, so they
        ' belong to the link chosen at that point.
        SetSelectedLink()
        AngleAndGainFlag = LinkObj.StatisticObj.StoreAngleAndGain
        RangeDopplerFlag = LinkObj.StatisticObj.StoreRangeDoppler
        PositionRXFlag = LinkObj.StatisticObj.StorePositionRX
        PositionTXFlag = LinkObj.StatisticObj.StorePositionTX
        LinkBudgetFlag = LinkObj.StatisticObj.StoreLinkBudget
        ElevationFlag = LinkObj.StatisticObj.StoreElevation
        'hide all 
        LCISpaceLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIElevation.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCICrossAngle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCICrossGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIPosition.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIDoppler.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIReceivedPower.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIFraction.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        'now show available things
        If AngleAndGainFlag Then
            LCICrossAngle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LCICrossGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            PressedBtn(CrossAngle, False)
            PressedBtn(CrossGain, False)
            ' A single space matches no parameter key. The next redraw then shows no hidden
            ' parameter, and a later click on any button is not treated as a repeat.
            If ParameterToShow = "Angle" Then ParameterToShow = " "
            If ParameterToShow = "Gain" Then ParameterToShow = " "

        End If
        If ElevationFlag Then
            LCIElevation.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            PressedBtn(Elevation, False)
            If ParameterToShow = "Elevation" Then ParameterToShow = " "
        End If
        ' Position is offered when either receiver or transmitter positions were stored.
        If PositionRXFlag Or PositionTXFlag Then
            LCIPosition.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            PressedBtn(Position, False)
            If ParameterToShow = "Position" Then ParameterToShow = " "
        End If
        If RangeDopplerFlag Then
            LCIRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LCIDoppler.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            PressedBtn(Range, False)
            PressedBtn(Doppler, False)
            If ParameterToShow = "Range" Then ParameterToShow = " "
            If ParameterToShow = "Doppler" Then ParameterToShow = " "
        End If
        If LinkBudgetFlag Then
            LCISpaceLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

            LCIReceivedPower.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

            ' Spectrum Fraction is offered only for ITVR links.
            If LinkObj.LinkType = "ITVR" Then LCIFraction.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

            ' These two conditions are exact opposites, so exactly one sets LCIPFD. PFD shows only
            ' for non-ITIR links whose receiver PlayerType is "ES".
            If LinkObj.LinkType <> "ITIR" And LinkObj.Receiver.PlayerType = "ES" Then LCIPFD.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            If LinkObj.LinkType = "ITIR" Or LinkObj.Receiver.PlayerType <> "ES" Then LCIPFD.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Else
            LCIPFD.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

            PressedBtn(PFD, False)
            PressedBtn(SpaceLoss, False)
            PressedBtn(ReceivedPower, False)
            PressedBtn(Fraction, False)
            If ParameterToShow = "Space Loss" Then ParameterToShow = " "
            If ParameterToShow = "Received Power" Then ParameterToShow = " "
            If ParameterToShow = "Spectrum Fraction" Then ParameterToShow = " "
        End If
        ' Only the captions change with link type. The keys "Angle" and "Gain" stored in
        ' ParameterToShow stay the same.
        If LinkObj.LinkType = "ITVR" Then
            CrossAngle.Text = "Cross Angle"
            CrossGain.Text = "Cross Gain"
        Else
            CrossAngle.Text = "Angle"
            CrossGain.Text = "Gain"

        End If
    End Sub

    ''' <summary>
    ''' handle the select link buttons 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ChooseLink.SelectedIndexChanged
        ' Availability runs first so that a parameter the new link lacks is blanked before
        ' DrawSeries runs.
        AnalyzeAvailability()
        DrawSeries()
    End Sub

    ''' <summary>
    ''' Resets all ten parameter buttons to the unselected look. Parameters_click calls it before
    ''' highlighting the chosen button, so only one appears pressed.
    ''' </summary>
    Private Sub UncheckAll()

        PressedBtn(Elevation, False)
        PressedBtn(CrossAngle, False)
        PressedBtn(CrossGain, False)
        PressedBtn(Range, False)
        PressedBtn(Doppler, False)
        PressedBtn(Position, False)

        PressedBtn(SpaceLoss, False)
        PressedBtn(ReceivedPower, False)
        PressedBtn(Fraction, False)
        PressedBtn(PFD, False)
    End Sub

    ''' <summary>
    ''' export single link time sereis events 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ExportTS_Click(sender As Object, e As EventArgs) Handles EportTSButton.Click

        ' LinkIndex is passed plus one, giving the export routine a one-based link number.
        PrintSingleLinkParsTS(SimulationObj, LinkObj, LinkIndex + 1)

    End Sub

    Private Sub AutoRangeBtn_Click(sender As Object, e As EventArgs) Handles AutoRangeBtn.Click
        ' Rescales both axes on demand, discarding any manual range entered in X1, X2, Y1 or Y2.
        AdjustChartScaleALL()
    End Sub


    Private Sub PlotRangeTextBox_Leave(sender As Object, e As EventArgs) Handles X1.Leave,
                                                      X2.Leave,
                                                      Y2.Leave, Y1.Leave

        ' Runs whenever any of the four range boxes loses focus, even if its text did not change.
        SetRange()
    End Sub
End Class
