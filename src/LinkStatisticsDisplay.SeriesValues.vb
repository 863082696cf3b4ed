Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors

Partial Public Class LinkStatisticsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    'funzione che aggiorna i valori in ChartStatistics a seconda del parametro di colonna 
    Private Sub UpdateSeriesValues()

        'definisce le variabili
        Dim values_ts As New List(Of Single)
        Dim dates_ts As New List(Of Date)

        'In ogni caso si resetta la scala di aggregazione e la measure unit
        Diagram.AxisX.NumericScaleOptions.AggregateFunction = DevExpress.XtraCharts.AggregateFunction.None
        ' Every refresh starts from no aggregation, unit Ones and an empty label. Only the
        ' aggregated time view sets them again, so the CDF and Histogram views never inherit them.
        Diagram.AxisX.NumericScaleOptions.MeasureUnit = NumericMeasureUnit.Ones
        LabelUnderChart.Text = ""

        ' ChartType picks one of three views. "Values" plots time series, while "CDF" and
        ' "Histogram" bin the statistic lists using the resolution in ResolutionBox. Any other
        ' value only applies the resets above.
        If ChartType = "Values" Then

            'si prendono i valori temporali a seconda del tipo di link
            If LinkObj.LinkType = "VTVR" Then values_ts = getTransmissionTime(LinkObj.StatisticObj.LinkStatus)
            If LinkObj.LinkType = "ITIR" Then values_ts = getTransmissionTime(LinkObj.StatisticObj.LinkStatus)
            ' VTVR and ITIR take the transmission time axis, and ITVR takes the interference time
            ' axis. Any other link type leaves values_ts empty.
            If LinkObj.LinkType = "ITVR" Then values_ts = getInterferenceTime(LinkObj.StatisticObj.LinkStatus)

            ' Both flags are reset on every refresh. With more than 75000 points the popup
            ' therefore appears again each time, and an earlier choice is not kept.
            isAggregated = False
            isSubset = False

            StartDay = 0
            ' By default the view covers the whole run. CInt rounds a fractional duration to the
            ' nearest whole day.
            EndDay = CInt(SimulationObj.SimulationDuration)
            'le condizioni sotto escludono il caso in cui siano gia stati selezionati, in maniera coerente, tempo iniziale e tempo finale

            If values_ts.Count > 75000 Then

                ' The end day is prefilled with the full duration. Ignore keeps every point, Yes
                ' aggregates points, and OK limits the view to the typed day range. The three
                ' outcomes exclude each other because each tests the same DialogResult.
                Dim PopUpAggregation_dialog As New PopUpAggregation
                PopUpAggregation_dialog.EndDay.Text = SimulationObj.SimulationDuration.ToString

                PopUpAggregation_dialog.ShowDialog()

                If PopUpAggregation_dialog.DialogResult = Windows.Forms.DialogResult.Yes Then
                    isAggregated = True
                End If

                If PopUpAggregation_dialog.DialogResult = Windows.Forms.DialogResult.OK Then

                    isSubset = True
                    ' Typed days are rounded to whole days by CInt, with halves going to even, so
                    ' 2.5 becomes 2.
                    StartDay = CInt(TextBoxToDouble(PopUpAggregation_dialog.StartDay.Text))
                    EndDay = CInt(TextBoxToDouble(PopUpAggregation_dialog.EndDay.Text))
                End If
                PopUpAggregation_dialog.Dispose()

            End If

            If isAggregated Then

                If SimulationObj.SimulationStep > 1 Then
                    'Se é stata scelto l'aggregamento dei punti 
                    Diagram.AxisX.NumericScaleOptions.ScaleMode = DevExpress.XtraCharts.ScaleMode.Automatic
                    Diagram.AxisX.NumericScaleOptions.MeasureUnit = DevExpress.XtraCharts.NumericMeasureUnit.Custom
                    Diagram.AxisX.NumericScaleOptions.CustomMeasureUnit = 0.1

                Else
                    'in modo da evitare problemi quando il simulation step é 1
                    Diagram.AxisX.NumericScaleOptions.ScaleMode = DevExpress.XtraCharts.ScaleMode.Manual
                End If

                ' Each aggregated group keeps one extreme of the parameter: the minimum for
                ' elevation and angle, and the maximum for gain, PFD, spectrum fraction and
                ' Doppler. Positions keep the average.
                Select Case ParameterToShow
                    Case "Elevation", "Angle"
                        Diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.Minimum
                        LabelUnderChart.Text = "Points aggregation has been applied. Criterion: Minimum."
                    Case "Gain", "PFD", "Spectrum Fraction", "Doppler"
                        Diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.Maximum
                        LabelUnderChart.Text = "Points aggregation has been applied. Criterion: Maximum."
                    ' VTVR and ITVR use opposite extremes for loss, range and received power. For
                    ' ITIR and any other link type no branch applies here, so the function stays
                    ' None from the reset at the top and no label is shown.
                    Case "Space Loss", "Range"
                        If LinkObj.LinkType = "VTVR" Then
                            Diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.Maximum
                            LabelUnderChart.Text = "Points aggregation has been applied. Criterion: Maximum."
                        ElseIf LinkObj.LinkType = "ITVR" Then
                            Diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.Minimum
                            LabelUnderChart.Text = "Points aggregation has been applied. Criterion: Minimum."
                        End If

                    Case "Received Power"
                        If LinkObj.LinkType = "VTVR" Then
                            Diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.Minimum
                            LabelUnderChart.Text = "Points aggregation has been applied. Criterion: Minimum."
                        ElseIf LinkObj.LinkType = "ITVR" Then
                            Diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.Maximum
                            LabelUnderChart.Text = "Points aggregation has been applied. Criterion: Maximum."
                        End If
                    Case "Position"
                        Diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.Average
                        LabelUnderChart.Text = "Points aggregation has been applied. Criterion: average."
                End Select

            Else
                'se non é stato scelto l'aggregamento dei punti
                Diagram.AxisX.NumericScaleOptions.AggregateFunction = AggregateFunction.None
                If SimulationObj.SimulationStep > 1 Then Diagram.AxisX.NumericScaleOptions.MeasureUnit = DevExpress.XtraCharts.NumericMeasureUnit.Ones

            End If

            ' The Y axis goes back to linear with no minor grid, because a previous CDF view may
            ' have left it logarithmic on the shared diagram.
            Diagram.AxisY.Logarithmic = False
            Diagram.AxisY.GridLines.MinorVisible = False


            'Si seleziona il parametro da mostrare
            Select Case ParameterToShow

                Case "Elevation"
                    'Prima si aggiorna la serie con quella dello stato visibile 
                    If ElevationFlag Then
                        ' Visible samples go to Series1 on the shared time axis. Discarded
                        ' elevations are plotted against their own time list from
                        ' getVisibilityNoTransmissionTime, and Series2 is filled only when there
                        ' are discarded points.
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.Elevation, Series1)
                        'Poi si aggiorna la serie della visibilitá solo se é piú'di 0
                        If LinkObj.StatisticObj.ElevationDiscarded.Count <> 0 Then UpdateTimeSeriesValues(getVisibilityNoTransmissionTime(LinkObj.StatisticObj.LinkStatus), LinkObj.StatisticObj.ElevationDiscarded, Series2)
                    End If

                Case "Gain"
                    ' ITIR is excluded from the gain series, as it is from angle, space loss,
                    ' range, Doppler and PFD, so those views are not filled for it.
                    If AngleAndGainFlag And Not LinkObj.LinkType = "ITIR" Then
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.TXGain, Series1)
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.RXGain, Series2)
                    End If

                Case "Angle"
                    If AngleAndGainFlag And Not LinkObj.LinkType = "ITIR" Then
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.TXCrossAngle, Series1)
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.RXCrossAngle, Series2)
                    End If


                Case "Space Loss"
                    If LinkBudgetFlag And Not LinkObj.LinkType = "ITIR" Then

                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.SpaceLoss, Series1)
                    End If

                Case "Received Power"

                    If LinkBudgetFlag Then
                        ' ITVR fills only Series1. VTVR fills carrier and data power in Series2
                        ' and Series3 before the total in Series1. ITIR fills nothing here.
                        If LinkObj.LinkType = "ITVR" Then UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.ReceivedPower, Series1)

                        If LinkObj.LinkType = "VTVR" Then
                            UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.ReceivedCarrierPower, Series2)
                            UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.ReceivedDataPower, Series3)
                            'Update the series 1
                            UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.ReceivedPower, Series1)

                        End If
                    End If

                Case "Range"
                    If RangeDopplerFlag And Not LinkObj.LinkType = "ITIR" Then
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.Range, Series1)
                    End If
                Case "Doppler"
                    If RangeDopplerFlag And Not LinkObj.LinkType = "ITIR" Then
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.Doppler, Series1)

                    End If

                Case "Spectrum Fraction"
                    ' Spectrum fraction is filled only for ITVR. Here data goes to Series1 and
                    ' carrier to Series2, while the CDF and histogram views put carrier in Series1
                    ' and data in Series2.
                    If LinkBudgetFlag And LinkObj.LinkType = "ITVR" Then
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.DataLoopFraction, Series1)
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.CarrierLoopFraction, Series2)

                    End If
                Case "Position"
                    ' TX and RX positions have separate flags and separate series, TX in Series1
                    ' to Series3 and RX in Series4 to Series6, so either one can be shown alone.
                    If PositionTXFlag Then
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.PositionTX_X, Series1)
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.PositionTX_Y, Series2)
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.PositionTX_Z, Series3)
                    End If
                    If PositionRXFlag Then
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.PositionRX_X, Series4)
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.PositionRX_Y, Series5)
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.PositionRX_Z, Series6)
                    End If
                Case "PFD"
                    If LinkBudgetFlag And Not LinkObj.LinkType = "ITIR" Then
                        'Update the series 1
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.PFD, Series1)
                        'Update the series 2
                        UpdateTimeSeriesValues(values_ts, LinkObj.StatisticObj.PFDexcess, Series2)
                    End If
            End Select
        End If

        'funzione che aggiorna i valori in ChartStatistics a seconda del parametro di colonna 
        If ChartType = "CDF" Then

            ' The CDF uses a logarithmic Y axis with 8 minor ticks. The other two branches set
            ' these options back, since they persist on the diagram between calls.
            Diagram.AxisY.Logarithmic = True
            Diagram.AxisY.GridLines.MinorVisible = True
            Diagram.AxisY.MinorCount = 8

            'anche in questo caso si resetta la scala di aggregazione e la measure unit
            Diagram.AxisX.NumericScaleOptions.AggregateFunction = DevExpress.XtraCharts.AggregateFunction.None



            'definisce le variabili
            Dim RES As Single = TextBoxToDouble(ResolutionBox.Text)
            Dim Nres As Integer
            Dim Xstart As Single

            ' Unlike the time view, these cases check neither the data flags nor the link type.
            ' Each list read here must hold values, because its Max and Min set the bin count and
            ' the first bin.
            Select Case ParameterToShow
                ' Elevation bins always start at 0 and cover 180 / RES bins of width RES, whatever
                ' the data holds. RES must be positive: with zero, 180 / RES is infinite and the
                ' conversion to Integer throws an OverflowException. Assigning the Single quotient
                ' to the Integer Nres rounds it to the nearest whole number.
                Case "Elevation"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = 180 / RES

                    ' Elevation has no 10 padding bins, so this warning fires only above 1010
                    ' bins. Example: RES 0.1 gives Nres 1800, the block below sets RES to 0.1 *
                    ' 1800 / 1000 = 0.18, and the recount gives 180 / 0.18 = 1000 bins.
                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()


                        ' This adjustment runs whatever button closes the warning. Scaling RES by
                        ' Nres / 1000 brings the recount below to roughly 1000 bins.
                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        ' Resolutions above 10 are rounded to a whole number by CInt, which rounds
                        ' halves to even, so 12.5 becomes 12.
                        If RES > 10 Then RES = CInt(RES)

                        ' This second write replaces the en-US text written above. The box ends up
                        ' showing RES in the current culture and after the whole-number rounding,
                        ' and that text is what the next refresh reads back.
                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)


                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = 180 / RES
                    Xstart = 0
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateCDFSeriesValues(LinkObj.StatisticObj.Elevation, Series1, RES, Nres, Xstart)

                Case "Gain"
                    ' The bin count is the TX gain span divided by RES, plus 10 extra bins. Only
                    ' this TX count is checked against the limit. The RX series below reuses the
                    ' resulting RES with its own span, and its count is not checked.
                    Nres = CInt((LinkObj.StatisticObj.TXGain.Max() - LinkObj.StatisticObj.TXGain.Min()) / RES) + 10


                    ' Subtracting the 10 padding bins compares only the data span with the 1000
                    ' limit. Example: a 50 dB span at RES 0.01 gives Nres 5010. The block sets RES
                    ' to 0.0501, and the recount is CInt(50 / 0.0501) + 10 = 1008.
                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)


                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.TXGain.Max() - LinkObj.StatisticObj.TXGain.Min()) / RES) + 10
                    ' Int rounds down toward negative infinity, so the first bin starts one RES
                    ' below the floored minimum. Example: a minimum of -3.7 with RES 0.5 gives Int
                    ' -4 and Xstart -4.5.
                    Xstart = Int(LinkObj.StatisticObj.TXGain.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateCDFSeriesValues(LinkObj.StatisticObj.TXGain, Series1, RES, Nres, Xstart)

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.RXGain.Max() - LinkObj.StatisticObj.RXGain.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.RXGain.Min()) - RES
                    UpdateCDFSeriesValues(LinkObj.StatisticObj.RXGain, Series2, RES, Nres, Xstart)

                Case "Angle"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.TXCrossAngle.Max() - LinkObj.StatisticObj.TXCrossAngle.Min()) / RES) + 10

                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)

                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.TXCrossAngle.Max() - LinkObj.StatisticObj.TXCrossAngle.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.TXCrossAngle.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile

                    UpdateCDFSeriesValues(LinkObj.StatisticObj.TXCrossAngle, Series1, RES, Nres, Xstart)

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.RXCrossAngle.Max() - LinkObj.StatisticObj.RXCrossAngle.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.RXCrossAngle.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateCDFSeriesValues(LinkObj.StatisticObj.RXCrossAngle, Series2, RES, Nres, Xstart)

                Case "Space Loss"

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.SpaceLoss.Max() - LinkObj.StatisticObj.SpaceLoss.Min()) / RES) + 10

                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)

                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.SpaceLoss.Max() - LinkObj.StatisticObj.SpaceLoss.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.SpaceLoss.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateCDFSeriesValues(LinkObj.StatisticObj.SpaceLoss, Series1, RES, Nres, Xstart)

                Case "Received Power"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt(Math.Abs((LinkObj.StatisticObj.ReceivedPower.Max() - LinkObj.StatisticObj.ReceivedPower.Min()) / RES)) + 10
                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)


                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt(Math.Abs((LinkObj.StatisticObj.ReceivedPower.Max() - LinkObj.StatisticObj.ReceivedPower.Min()) / RES)) + 10
                    Xstart = Int(LinkObj.StatisticObj.ReceivedPower.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateCDFSeriesValues(LinkObj.StatisticObj.ReceivedPower, Series1, RES, Nres, Xstart)

                    ' Carrier and data power reuse the RES that came out of the check on total
                    ' received power, and their own bin counts are not checked. Only VTVR has
                    ' these two series. Other link types show Series1 alone.
                    If LinkObj.LinkType = "VTVR" Then
                        'si calcola il numero di punti a seconda della risoluzione
                        Nres = CInt(Math.Abs(LinkObj.StatisticObj.ReceivedCarrierPower.Max() - LinkObj.StatisticObj.ReceivedCarrierPower.Min()) / RES) + 10
                        Xstart = Int(LinkObj.StatisticObj.ReceivedCarrierPower.Min()) - RES
                        'Prima si aggiorna la serie con quella dello stato visibile
                        UpdateCDFSeriesValues(LinkObj.StatisticObj.ReceivedCarrierPower, Series2, RES, Nres, Xstart)

                        'si calcola il numero di punti a seconda della risoluzione
                        Nres = CInt(Math.Abs(LinkObj.StatisticObj.ReceivedDataPower.Max() - LinkObj.StatisticObj.ReceivedDataPower.Min()) / RES) + 10
                        Xstart = Int(LinkObj.StatisticObj.ReceivedDataPower.Min()) - RES
                        'Prima si aggiorna la serie con quella dello stato visibile
                        UpdateCDFSeriesValues(LinkObj.StatisticObj.ReceivedDataPower, Series3, RES, Nres, Xstart)

                    End If

                Case "Range"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.Range.Max() - LinkObj.StatisticObj.Range.Min()) / RES) + 10

                    If Nres - 10 > 1000 Then
                        'prevent opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)


                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.Range.Max() - LinkObj.StatisticObj.Range.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.Range.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateCDFSeriesValues(LinkObj.StatisticObj.Range, Series1, RES, Nres, Xstart)

                Case "Doppler"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.Doppler.Max() - LinkObj.StatisticObj.Doppler.Min()) / RES) + 10

                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()


                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)

                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.Doppler.Max() - LinkObj.StatisticObj.Doppler.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.Doppler.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateCDFSeriesValues(LinkObj.StatisticObj.Doppler, Series1, RES, Nres, Xstart)

                Case "Spectrum Fraction"

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.CarrierLoopFraction.Max() - LinkObj.StatisticObj.CarrierLoopFraction.Min()) / RES) + 10

                    ' Only the carrier fraction span is checked. The data fraction below reuses
                    ' the same RES with its own span.
                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)


                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.CarrierLoopFraction.Max() - LinkObj.StatisticObj.CarrierLoopFraction.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.CarrierLoopFraction.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateCDFSeriesValues(LinkObj.StatisticObj.CarrierLoopFraction, Series1, RES, Nres, Xstart)

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.DataLoopFraction.Max() - LinkObj.StatisticObj.DataLoopFraction.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.DataLoopFraction.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateCDFSeriesValues(LinkObj.StatisticObj.DataLoopFraction, Series2, RES, Nres, Xstart)

                ' Position has no distribution view, so nothing is computed here.
                Case "Position"

                Case "PFD"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.PFD.Max() - LinkObj.StatisticObj.PFD.Min()) / RES) + 10

                    ' Only the PFD span is checked. PFDexcess below reuses the same RES with its
                    ' own span.
                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)


                    End If


                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.PFD.Max() - LinkObj.StatisticObj.PFD.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.PFD.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateCDFSeriesValues(LinkObj.StatisticObj.PFD, Series1, RES, Nres, Xstart)

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.PFDexcess.Max() - LinkObj.StatisticObj.PFDexcess.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.PFDexcess.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateCDFSeriesValues(LinkObj.StatisticObj.PFDexcess, Series2, RES, Nres, Xstart)

            End Select

        End If

        'funzione che aggiorna i valori in ChartStatistics a seconda del parametro di colonna 
        If ChartType = "Histogram" Then
            Diagram.AxisY.Logarithmic = False
            Diagram.AxisY.GridLines.MinorVisible = False

            'anche in questo caso si resetta la scala di aggregazione e la measure unit
            Diagram.AxisX.NumericScaleOptions.AggregateFunction = DevExpress.XtraCharts.AggregateFunction.None

            'definisce le variabili
            Dim RES As Single = TextBoxToDouble(ResolutionBox.Text)
            Dim Nres As Integer
            Dim Xstart As Single

            ' The histogram repeats the CDF binning, including the 1000-bin check and the RES
            ' adjustment, but fills the series through UpdateHISTSeriesValues on a linear Y axis.
            Select Case ParameterToShow
                Case "Elevation"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = 180 / RES

                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()


                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)

                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = 180 / RES
                    Xstart = 0
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateHISTSeriesValues(LinkObj.StatisticObj.Elevation, Series1, RES, Nres, Xstart)

                Case "Gain"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.TXGain.Max() - LinkObj.StatisticObj.TXGain.Min()) / RES) + 10
                    ' As in the CDF view, only the TX gain span is checked. RX reuses the
                    ' resulting RES.
                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)


                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.TXGain.Max() - LinkObj.StatisticObj.TXGain.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.TXGain.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateHISTSeriesValues(LinkObj.StatisticObj.TXGain, Series1, RES, Nres, Xstart)

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.RXGain.Max() - LinkObj.StatisticObj.RXGain.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.RXGain.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateHISTSeriesValues(LinkObj.StatisticObj.RXGain, Series2, RES, Nres, Xstart)

                Case "Angle"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.TXCrossAngle.Max() - LinkObj.StatisticObj.TXCrossAngle.Min()) / RES) + 10

                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)


                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.TXCrossAngle.Max() - LinkObj.StatisticObj.TXCrossAngle.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.TXCrossAngle.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateHISTSeriesValues(LinkObj.StatisticObj.TXCrossAngle, Series1, RES, Nres, Xstart)

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.RXCrossAngle.Max() - LinkObj.StatisticObj.RXCrossAngle.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.RXCrossAngle.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateHISTSeriesValues(LinkObj.StatisticObj.RXCrossAngle, Series2, RES, Nres, Xstart)

                Case "Space Loss"

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.SpaceLoss.Max() - LinkObj.StatisticObj.SpaceLoss.Min()) / RES) + 10

                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)


                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.SpaceLoss.Max() - LinkObj.StatisticObj.SpaceLoss.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.SpaceLoss.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateHISTSeriesValues(LinkObj.StatisticObj.SpaceLoss, Series1, RES, Nres, Xstart)

                Case "Received Power"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.ReceivedPower.Max() - LinkObj.StatisticObj.ReceivedPower.Min()) / RES) + 10

                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)


                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.ReceivedPower.Max() - LinkObj.StatisticObj.ReceivedPower.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.ReceivedPower.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateHISTSeriesValues(LinkObj.StatisticObj.ReceivedPower, Series1, RES, Nres, Xstart)

                    ' Carrier and data power reuse the RES from the total received power check,
                    ' and their own counts are not checked.
                    If LinkObj.LinkType = "VTVR" Then
                        'si calcola il numero di punti a seconda della risoluzione
                        Nres = CInt((LinkObj.StatisticObj.ReceivedCarrierPower.Max() - LinkObj.StatisticObj.ReceivedCarrierPower.Min()) / RES) + 10
                        Xstart = Int(LinkObj.StatisticObj.ReceivedCarrierPower.Min()) - RES
                        'Prima si aggiorna la serie con quella dello stato visibile
                        UpdateHISTSeriesValues(LinkObj.StatisticObj.ReceivedCarrierPower, Series2, RES, Nres, Xstart)

                        'si calcola il numero di punti a seconda della risoluzione
                        Nres = CInt((LinkObj.StatisticObj.ReceivedDataPower.Max() - LinkObj.StatisticObj.ReceivedDataPower.Min()) / RES) + 10
                        Xstart = Int(LinkObj.StatisticObj.ReceivedDataPower.Min()) - RES
                        'Prima si aggiorna la serie con quella dello stato visibile
                        UpdateHISTSeriesValues(LinkObj.StatisticObj.ReceivedDataPower, Series3, RES, Nres, Xstart)

                    End If

                Case "Range"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.Range.Max() - LinkObj.StatisticObj.Range.Min()) / RES) + 10

                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)


                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.Range.Max() - LinkObj.StatisticObj.Range.Min()) / RES) + 10
                    ' As in the CDF view, Range starts one RES below the floored minimum.
                    Xstart = Int(LinkObj.StatisticObj.Range.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateHISTSeriesValues(LinkObj.StatisticObj.Range, Series1, RES, Nres, Xstart)

                Case "Doppler"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.Doppler.Max() - LinkObj.StatisticObj.Doppler.Min()) / RES) + 10

                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)
                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.Doppler.Max() - LinkObj.StatisticObj.Doppler.Min()) / RES) + 10
                    ' In the histogram, Doppler starts one unit below the floored minimum rather
                    ' than one RES below.
                    Xstart = Int(LinkObj.StatisticObj.Doppler.Min()) - 1
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateHISTSeriesValues(LinkObj.StatisticObj.Doppler, Series1, RES, Nres, Xstart)

                Case "Spectrum Fraction"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.CarrierLoopFraction.Max() - LinkObj.StatisticObj.CarrierLoopFraction.Min()) / RES) + 10

                    ' Only the carrier fraction span is checked. The data fraction reuses the same
                    ' RES.
                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)

                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.CarrierLoopFraction.Max() - LinkObj.StatisticObj.CarrierLoopFraction.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.CarrierLoopFraction.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateHISTSeriesValues(LinkObj.StatisticObj.CarrierLoopFraction, Series1, RES, Nres, Xstart)

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.DataLoopFraction.Max() - LinkObj.StatisticObj.DataLoopFraction.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.DataLoopFraction.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateHISTSeriesValues(LinkObj.StatisticObj.DataLoopFraction, Series2, RES, Nres, Xstart)

                ' Position has no histogram, so nothing is computed here.
                Case "Position"

                Case "PFD"
                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.PFD.Max() - LinkObj.StatisticObj.PFD.Min()) / RES) + 10

                    ' Only the PFD span is checked. PFDexcess reuses the same RES.
                    If Nres - 10 > 1000 Then
                        'prevnt opening of negative elevations of way too much complex plots
                        Dim myPopUp_diag As New MsgPopUp("WARNING!" + vbCrLf + "Resolution automatically adjusted because too high")
                        myPopUp_diag.ShowDialog()

                        myPopUp_diag.Dispose()

                        ResolutionBox.Text = (CDbl(RES) * Nres / 1000).ToString(FormatAndConstantModule.culture_enUS) 'round(Num / Denum, digs)
                        RES = RES * Nres / 1000
                        If RES > 10 Then RES = CInt(RES)

                        ResolutionBox.Text = (RES).ToString 'round(Num / Denum, digs)


                    End If

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.PFD.Max() - LinkObj.StatisticObj.PFD.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.PFD.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateHISTSeriesValues(LinkObj.StatisticObj.PFD, Series1, RES, Nres, Xstart)

                    'si calcola il numero di punti a seconda della risoluzione
                    Nres = CInt((LinkObj.StatisticObj.PFDexcess.Max() - LinkObj.StatisticObj.PFDexcess.Min()) / RES) + 10
                    Xstart = Int(LinkObj.StatisticObj.PFDexcess.Min()) - RES
                    'Prima si aggiorna la serie con quella dello stato visibile
                    UpdateHISTSeriesValues(LinkObj.StatisticObj.PFDexcess, Series2, RES, Nres, Xstart)

            End Select

        End If

    End Sub

End Class
