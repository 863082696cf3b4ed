Imports DevExpress.XtraCharts

Partial Public Class SpectrumDisplay

    ''' <summary>
    ''' Builds the victim series and one set of six series per interferer, in ITVRLink order, so
    ''' index i of every list is interferer i. The static-frequency lines are drawn here once; the
    ''' spectra and windows are redrawn by UpdateSpectrumChart. Run once per form.
    ''' </summary>
    Public Sub InitChart(ByRef SimulationObj_ As SimulationCls)

        SimulationObj = SimulationObj_
        initColorList()

        SpectrumChart.RefreshDataOnRepaint = True
        SpectrumChart.CacheToMemory = True
        SpectrumChart.RuntimeHitTesting = False

        ' The carrier window exists only where the victim has a carrier loop, that is a two-way
        ' link without IFIC; the data window is left out only for a carrier-only victim.
        CarrierWindowFlag = Not (SimulationObj.SystemObj.VTVRLink.isOneWay Or SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag)
        DataWindowFlag = Not SimulationObj.SystemObj.VTVRLink.isCarrierOnly

        '--- Victim series ---
        WindowCarrier = AddSpectrumSeries("VR Carrier Loop Window", DashStyle.Solid)
        WindowCarrier.ShowInLegend = CarrierWindowFlag
        WindowData = AddSpectrumSeries("VR Data Loop Window", DashStyle.Solid)
        WindowData.ShowInLegend = DataWindowFlag
        VRMatchedFilter = AddSpectrumSeries("VR Matched Filter", DashStyle.Dot)
        VRMatchedFilter.ShowInLegend = SimulationObj.SystemObj.VTVRLink.Receiver.MatchedFilter
        VictimStaticFrequency = AddSpectrumSeries("VT Frequency", DashStyle.Dash)
        AddStaticFrequency(VictimStaticFrequency, SimulationObj.SystemObj.VTVRLink.TransmittedFrequency)

        '--- Interferer series ---
        ChooseInterferer.Properties.Items.Add("ALL INTERFERERS")
        For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
            Dim SeriesTitle As String = "IT" + (i + 1).ToString
            ITSpectrum.Add(AddSpectrumSeries(SeriesTitle + " Spectrum", DashStyle.Solid))
            ITSSSpectrum.Add(AddSpectrumSeries(SeriesTitle + " Spread Spectrum", DashStyle.Solid))
            ITSSSpectrum(i).ShowInLegend = False
            ITDiscrete.Add(New Series(SeriesTitle + " Discrete", ViewType.RangeBar))
            SpectrumChart.Series.Add(ITDiscrete(i))
            SetScale2(ITDiscrete(i))
            ITDiscrete(i).ShowInLegend = False
            ITUnfiltered.Add(AddSpectrumSeries(SeriesTitle + " Unfiltered", DashStyle.Dash))
            ITUnfiltered(i).Visible = UnfilteredSpectrum.Checked
            ITFilter.Add(AddSpectrumSeries(SeriesTitle + " Filter Attenuation", DashStyle.Dot))
            ITFilter(i).Visible = FilterAttenuation.Checked
            ITStaticFrequency.Add(AddSpectrumSeries(SeriesTitle + " Frequency", DashStyle.Dash))
            AddStaticFrequency(ITStaticFrequency(i), SimulationObj.SystemObj.ITVRLink(i).TransmittedFrequency)
            SetFormatInterfererSeries(False, i)

            ChooseInterferer.Properties.Items.Add(SeriesTitle + " - " + SimulationObj.SystemObj.ITVRLink(i).Transmitter.PlayerID)
        Next
        SetFormatVictimSeries(False)
        ' A single interferer leaves nothing to choose.
        If SimulationObj.SystemObj.NumberofInterferer = 1 Then ChooseInterferer.Enabled = False
        ' UpdateSpectrumChart does nothing yet, so selecting "all" here only sets the view flags.
        ChooseInterferer.SelectedIndex = 0

        '--- Diagram ---
        Dim Diagram As XYDiagram = CType(SpectrumChart.Diagram, XYDiagram)
        Diagram.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        Diagram.AxisX.Title.Alignment = StringAlignment.Center
        Diagram.AxisX.Title.Text = "Frequency [GHz]"
        Diagram.AxisX.Title.Font = New Font("Tahoma", 8)
        Diagram.AxisX.GridLines.Visible = True
        Diagram.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        Diagram.AxisY.Title.Alignment = StringAlignment.Center
        Diagram.AxisY.Title.Text = "Relative Power [dB]"
        Diagram.AxisY.Title.Font = New Font("Tahoma", 8)
        Diagram.AxisX.WholeRange.AutoSideMargins = False
        Diagram.AxisX.VisualRange.AutoSideMargins = False
        Diagram.AxisY.WholeRange.AutoSideMargins = False
        Diagram.AxisY.VisualRange.AutoSideMargins = False
        Diagram.AxisX.WholeRange.SideMarginsValue = 0.0
        Diagram.AxisX.VisualRange.SideMarginsValue = 0.0
        Diagram.AxisY.WholeRange.SideMarginsValue = 0.0
        Diagram.AxisY.VisualRange.SideMarginsValue = 0.0
        SpectrumChart.CrosshairOptions.ShowArgumentLabels = False
        SpectrumChart.CrosshairOptions.ShowValueLabels = False
        SpectrumChart.CrosshairOptions.GroupHeaderPattern = "Frequency: {A:##0.000000 GHz}"

        ' Y must hold an admissible floor before SetScaleX first reads it.
        Y.Text = Ydisplay.ToString
        ' Must be set before AdjustPlotRange, whose box updates reach SetScaleX, which does nothing
        ' while it is False.
        isInitialized = True
        AdjustPlotRange()

        ' The discrete lines are range bars one 300th of the first display span wide, e.g. 1100 kHz
        ' gives 3.7 kHz.
        For i = 0 To ITDiscrete.Count - 1
            Dim View As BarSeriesView = TryCast(ITDiscrete(i).View, BarSeriesView)
            If Not (View Is Nothing) Then
                View.BarWidth = TextBoxToDouble(Bandwidth.Text) * 1000 / FrequencyScaleFromHz / 300
            End If
        Next

    End Sub

    ''' <summary>
    ''' Adds a line series of one value per frequency to the chart, with the given dash style.
    ''' </summary>
    Private Function AddSpectrumSeries(ByVal SeriesTitle As String, ByVal LineDash As DashStyle) As Series
        Dim SeriesObj As New Series(SeriesTitle, ViewType.Line)
        SpectrumChart.Series.Add(SeriesObj)
        SetScale(SeriesObj)
        Dim View As LineSeriesView = TryCast(SeriesObj.View, LineSeriesView)
        If Not (View Is Nothing) Then
            View.LineStyle.DashStyle = LineDash
            View.LineStyle.Thickness = SpectrumLineWidth
            View.MarkerVisibility = DevExpress.Utils.DefaultBoolean.False
        End If
        SeriesObj.CrosshairLabelPattern = SeriesTitle + ": {V:##0.00 dB}"
        Return SeriesObj
    End Function

    ''' <summary>
    ''' A vertical line at the nominal frequency, from below the lowest floor to the top of the axis
    ''' (6 dB), so it spans the plot whatever Y min is set.
    ''' </summary>
    Private Sub AddStaticFrequency(ByVal SeriesObj As Series, ByVal Frequency As Double)
        SeriesObj.Points.Add(New SeriesPoint(Frequency, New Double() {Ymin}))
        SeriesObj.Points.Add(New SeriesPoint(Frequency, New Double() {6}))
    End Sub

    ''' <summary>
    ''' Redraws the victim's windows at the current received frequency, the windows PowerFraction
    ''' integrates over: the carrier loop ±BWCarrierLoop/2 around the carrier, and the data loop
    ''' ±BWDataLoop around the carrier, or around each subcarrier on a two-way link without IFIC.
    ''' Each window is a gate from its floor to its top; the matched filter is drawn across each
    ''' data window.
    ''' </summary>
    Private Sub UpdateVTVRWindow()

        Dim VTVRLinkObj As LinkCls = SimulationObj.SystemObj.VTVRLink
        Dim VictimFrequency As Double = VTVRLinkObj.ReceivedFrequency
        Dim CarrierBW As Double = VTVRLinkObj.Receiver.BWCarrierLoop / FrequencyScaleFromHz
        Dim DataBW As Double = VTVRLinkObj.Receiver.BWDataLoop / FrequencyScaleFromHz
        Dim DataCentres As New List(Of Double)
        If Not (VTVRLinkObj.isOneWay Or VTVRLinkObj.Receiver.IFICflag) AndAlso VTVRLinkObj.Transmitter.ModulationObj.SubcarrierFrequency > 0.0 Then
            DataCentres.Add(VictimFrequency - VTVRLinkObj.Transmitter.ModulationObj.SubcarrierFrequency / FrequencyScaleFromHz)
            DataCentres.Add(VictimFrequency + VTVRLinkObj.Transmitter.ModulationObj.SubcarrierFrequency / FrequencyScaleFromHz)
        Else
            DataCentres.Add(VictimFrequency)
        End If

        WindowCarrier.Points.BeginUpdate()
        WindowData.Points.BeginUpdate()
        VRMatchedFilter.Points.BeginUpdate()
        WindowCarrier.Points.Clear()
        WindowData.Points.Clear()
        VRMatchedFilter.Points.Clear()

        If CarrierWindowFlag Then
            AddWindow(WindowCarrier, VictimFrequency - CarrierBW / 2, VictimFrequency + CarrierBW / 2, YminCW, YmaxCW)
        End If

        If DataWindowFlag Then
            ' The data floor is the axis floor, so the run from one window to the next lies on the
            ' axis.
            For Each Centre As Double In DataCentres
                AddWindow(WindowData, Centre - DataBW, Centre + DataBW, YminDW, YmaxDW)
            Next

            If VTVRLinkObj.Receiver.MatchedFilter And DataBW > 0 Then
                Dim Arg As Double
                Dim LeveldB As Double
                For Each Centre As Double In DataCentres
                    ' Each sweep starts and ends below the axis floor, so the run from one
                    ' window to the next is off scale.
                    VRMatchedFilter.Points.Add(New SeriesPoint(Centre - DataBW, New Double() {Ymin}))
                    For f = Centre - DataBW To Centre + DataBW Step DataBW / 150
                        ' The same response, centred on the window, that SpectrumIntegral
                        ' weights the interference with.
                        Arg = (Math.PI / DataBW) * (f - Centre) + 0.000000001
                        LeveldB = 10 * Math.Log10(MatchedFilterAttenuation(Arg, VTVRLinkObj.Receiver.MatchedFilterType))
                        If LeveldB > Ymin Then
                            VRMatchedFilter.Points.Add(New SeriesPoint(f, New Double() {LeveldB}))
                        End If
                    Next
                    VRMatchedFilter.Points.Add(New SeriesPoint(Centre + DataBW, New Double() {Ymin}))
                Next
            End If
        End If

        WindowCarrier.Points.EndUpdate()
        WindowData.Points.EndUpdate()
        VRMatchedFilter.Points.EndUpdate()

    End Sub

    Private Sub AddWindow(ByVal SeriesObj As Series, ByVal Finf As Double, ByVal Fsup As Double, ByVal Ylow As Double, ByVal Yhigh As Double)
        SeriesObj.Points.Add(New SeriesPoint(Finf, New Double() {Ylow}))
        SeriesObj.Points.Add(New SeriesPoint(Finf, New Double() {Yhigh}))
        SeriesObj.Points.Add(New SeriesPoint(Fsup, New Double() {Yhigh}))
        SeriesObj.Points.Add(New SeriesPoint(Fsup, New Double() {Ylow}))
    End Sub

    ''' <summary>
    ''' Gray draws the victim series in gray, as while the victim link does not transmit; otherwise
    ''' the windows take the VR colour and the frequency line the VT colour.
    ''' </summary>
    Private Sub SetFormatVictimSeries(ByVal Gray As Boolean)
        If Gray Then
            WindowCarrier.View.Color = Color.Gray
            WindowData.View.Color = Color.Gray
            VRMatchedFilter.View.Color = Color.Gray
            VictimStaticFrequency.View.Color = Color.Gray
        Else
            WindowCarrier.View.Color = ColorVR
            WindowData.View.Color = ColorVR
            VRMatchedFilter.View.Color = ColorVR
            VictimStaticFrequency.View.Color = ColorVT
        End If
    End Sub

    ''' <summary>
    ''' Gray draws interferer index in gray, as while it has no interference event; otherwise its
    ''' series take its palette colour, the same one the antenna and map displays give it.
    ''' </summary>
    Private Sub SetFormatInterfererSeries(ByVal Gray As Boolean, ByVal index As Integer)
        Dim SeriesColor As Color = ColorModule.getColor(index)
        If Gray Then SeriesColor = Color.Gray
        ITSpectrum(index).View.Color = SeriesColor
        ITSSSpectrum(index).View.Color = SeriesColor
        ITDiscrete(index).View.Color = SeriesColor
        ITUnfiltered(index).View.Color = SeriesColor
        ITFilter(index).View.Color = SeriesColor
        ITStaticFrequency(index).View.Color = SeriesColor
    End Sub

End Class
