' Draws the frequency spectrum of one or more interfering transmitters next to the victim link on
' a DevExpress chart, and lets the user rescale, filter, export and print the view.
' UpdateSpectrumChart is the entry point on each refresh. It reads link state from SimulationObj,
' calls InterfererSpectrum for each interferer it has to redraw, and then sets the status label
' through UpdateLabelINFO. The Ydisplay field and the axis ranges are shared between SetScaleX,
' AdjustPlotRange and BGExportImage. The interferer series are held in parallel lists indexed by
' interferer number. SimulationObj and isInitialized must both be set before a refresh or any
' scale change does anything.
Imports DevExpress.XtraCharts

Public Class SpectrumDisplay

    'Event definition for simulation core notification
    Public Event CloseEvent(ByVal windowname As String)
    'Series used to represent the spectrum of interference and the filtered one
    Dim ITDiscrete As New List(Of Series)
    ''' <summary>
    ''' Each IT list is indexed by interferer number, from 0 to NumberofInterferer - 1. Every method
    ''' here reads those indices directly, so each list must hold at least NumberofInterferer series
    ''' before the first refresh.
    ''' </summary>
    Dim ITSpectrum As New List(Of Series)
    Dim ITSSSpectrum As New List(Of Series)
    Dim ITUnfiltered As New List(Of Series)
    Dim ITFilter As New List(Of Series)
    Dim ITStaticFrequency As New List(Of Series)

    Dim VictimStaticFrequency As Series

    Dim VRMatchedFilter As Series

    Dim WindowCarrier As Series
    Dim WindowData As Series

    '--- Display variables ---
    Dim Ymin As Double = -60
    ''' <summary>
    ''' YminCW and YminDW are recomputed from Ydisplay in SetScaleX. YminCW is Ydisplay + 2 and
    ''' YminDW equals Ydisplay, so an entry of -40 gives -38 and -40.
    ''' </summary>
    Dim YminCW As Double = -48
    Dim YminDW As Double = -50
    Dim YmaxCW As Double = 2
    Dim YmaxDW As Double = 4
    ''' <summary>
    ''' The lower end of the visible Y axis. SetScaleX keeps it between -50 and -10 and falls back
    ''' to -50 otherwise. The upper end is fixed at 6.
    ''' </summary>
    Dim Ydisplay As Double = -50

    Dim VictimSeriesClear As Boolean = False
    Dim InterfererSeriesClear As Boolean = False

    ''' <summary>
    ''' These latch flags stop UpdateSpectrumChart from redrawing and regraying the series on every
    ''' tick while the victim link is not transmitting. The work happens once, and the flags are
    ''' cleared again when transmission resumes.
    ''' </summary>
    Dim VictimSeriesGray As Boolean = False
    Dim InterfererGray As Boolean = False

    'Flags to display/hide the window where to check the spectrum
    Dim CarrierWindowFlag As Boolean = False
    Dim DataWindowFlag As Boolean = False

    '-- Link Reference --
    Dim SimulationObj As SimulationCls

    ''' <summary>
    ''' Every Hz quantity is divided by this value to land on the chart's frequency axis. With 1e9,
    ''' a subcarrier of 1,000,000 Hz becomes 0.001.
    ''' </summary>
    Dim FrequencyScaleFromHz As Double = 1000000000.0

    'handle the case of only one interferer
    'when , it should be shown only time history of the selected interferer
    Dim OnlyOneInterferer As Boolean = False
    ''' <summary>
    ''' Zero-based interferer index. It is taken from the combo box as SelectedIndex - 1, because
    ''' entry 0 of the combo means all interferers.
    ''' </summary>
    Dim SelectedInterferer As Integer = 0
    ''' <summary>
    ''' Set when the user picks a single interferer. It stays True until a refresh with the victim
    ''' link transmitting hides the other interferers and clears it. Until then, every refresh
    ''' re-reads the selection.
    ''' </summary>
    Dim ChangeInterferer As Boolean = False

    ' --- Spectrum Defintion --- 
    Dim SpectrumLineWidth = 2

    '--- Class to print the graph ---
    Dim ChartPngObj As New ChartPNG

    ''' <summary>
    ''' Guards UpdateSpectrumChart and SetScaleX. Nothing is drawn or rescaled while it is False, so
    ''' the owner must set it once SimulationObj and the series lists are ready.
    ''' </summary>
    Public isInitialized As Boolean = False

    ''' <summary>
    ''' Besides the designer setup, this only assigns tooltips to the export and print controls.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Image.ToolTip = ExportImageTooltip
        Print.ToolTip = PrintChartTooltip

    End Sub


    ''' <summary>
    ''' Binds a series to data members named "Frequency" for the X value and "Power" for the single
    ''' Y value. Both axes are numerical.
    ''' </summary>
    Private Sub SetScale(ByRef SeriesObj As Series)

        SeriesObj.ArgumentScaleType = ScaleType.Numerical
        SeriesObj.ArgumentDataMember = "Frequency"

        SeriesObj.ValueScaleType = ScaleType.Numerical
        SeriesObj.ValueDataMembers.AddRange(New String() {"Power"})

    End Sub
    ''' <summary>
    ''' Works like SetScale but declares two value members, a low and a high power. This matches the
    ''' two-value points, Ymin and the tone level, that InterfererSpectrum adds to the discrete
    ''' series.
    ''' </summary>
    Private Sub SetScale2(ByRef SeriesObj As Series)

        SeriesObj.ArgumentScaleType = ScaleType.Numerical
        SeriesObj.ArgumentDataMember = "Frequency"

        SeriesObj.ValueScaleType = ScaleType.Numerical
        SeriesObj.ValueDataMembers.AddRange(New String() {"Power min", "Power max"})

    End Sub


    ''' <summary>
    ''' Showing respects single-interferer mode and reveals only the selected series. Hiding always
    ''' walks every interferer, so no stale series is left visible after the mode changes.
    ''' </summary>
    Private Sub UnfilteredSpectrum_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnfilteredSpectrum.CheckedChanged

        If UnfilteredSpectrum.Checked Then
            If OnlyOneInterferer Then
                ITUnfiltered.Item(SelectedInterferer).Visible = True
            Else
                For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
                    ITUnfiltered.Item(i).Visible = True
                Next
            End If
        Else
            For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
                ITUnfiltered.Item(i).Visible = False
            Next
        End If

    End Sub

    ''' <summary>
    ''' The filter-curve series follows the same show and hide rule as the unfiltered series above.
    ''' </summary>
    Private Sub ButterworthFiltering_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterAttenuation.CheckedChanged

        If FilterAttenuation.Checked Then
            If OnlyOneInterferer Then
                ITFilter.Item(SelectedInterferer).Visible = True
            Else
                For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
                    ITFilter.Item(i).Visible = True
                Next
            End If
        Else
            For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
                ITFilter.Item(i).Visible = False
            Next
        End If

    End Sub


    ''' <summary>
    ''' The window does not close itself here. It raises CloseEvent with the tag "SPECTRUM" so the
    ''' listener can decide what to do.
    ''' </summary>
    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        RaiseEvent CloseEvent("SPECTRUM")

    End Sub

    ''' <summary>
    ''' The flow runs in order: update the selection, gray everything once if the victim link is
    ''' silent, otherwise redraw the victim window and the interferers, then refresh the status
    ''' label. The interferer fraction labels show "N/A" whenever no current value applies.
    ''' </summary>
    Public Sub UpdateSpectrumChart()

        If isInitialized Then
            If ChangeInterferer Then
                ' Combo index 0 means all interferers, so index 3 maps to interferer 2.
                SelectedInterferer = ChooseInterferer.SelectedIndex - 1
            End If

            ' The victim window and every interferer spectrum are redrawn once, with the gray
            ' format passed as True. The Gray flags then keep later silent ticks from repeating
            ' that work.
            If Not SimulationObj.SystemObj.VTVRLink.LinkTransmission Then
                If Not VictimSeriesGray Then
                    UpdateVTVRWindow()
                    SetFormatVictimSeries(True)
                    CFraction.Text = "N/A"
                    DFraction.Text = "N/A"
                    VictimSeriesGray = True
                End If

                ' Every interferer is recomputed here regardless of its own interference flag, so
                ' the grayed chart still shows each spectrum.
                If Not InterfererGray Then
                    For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
                        InterfererSpectrum(i)
                        SetFormatInterfererSeries(True, i)
                        InterfererSeriesClear = True
                    Next
                    CFraction.Text = "N/A"
                    DFraction.Text = "N/A"
                    InterfererGray = True
                End If
            End If

            ' The transmitting path wraps all series changes in BeginInit/EndInit so the chart
            ' redraws once at the end.
            If SimulationObj.SystemObj.VTVRLink.LinkTransmission Then

                ' This BeginInit must stay paired with the EndInit after the interferer loop. Both
                ' sit inside the same If, so an early exit added between them would leave the
                ' chart uninitialised.
                SpectrumChart.BeginInit()

                If VictimSeriesGray Then
                    SetFormatVictimSeries(False)
                End If

                UpdateVTVRWindow()

                VictimSeriesGray = False

                ' This runs only on the first transmitting refresh after a new single-interferer
                ' choice. It empties the points of the other interferers and takes them out of the
                ' legend, then shows the chosen one in the legend.
                If OnlyOneInterferer And ChangeInterferer Then
                    For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
                        If i <> SelectedInterferer Then
                            ITSpectrum.Item(i).Points.Clear()
                            ITSSSpectrum.Item(i).Points.Clear()
                            ITDiscrete.Item(i).Points.Clear()
                            ITUnfiltered.Item(i).Points.Clear()
                            ITFilter.Item(i).Points.Clear()

                            ITSpectrum.Item(i).ShowInLegend = False
                            ITUnfiltered.Item(i).ShowInLegend = False
                            ITFilter.Item(i).ShowInLegend = False
                            ITStaticFrequency.Item(i).ShowInLegend = False

                        Else
                            ITSpectrum.Item(i).ShowInLegend = True
                            ITSpectrum.Item(i).ShowInLegend = True
                            ITUnfiltered.Item(i).ShowInLegend = True
                            ITFilter.Item(i).ShowInLegend = True
                            ITStaticFrequency.Item(i).ShowInLegend = True

                        End If
                    Next

                    ' Clearing the flag here means the hide-others pass runs once per selection,
                    ' not on every refresh.
                    ChangeInterferer = False
                End If

                ' In single mode, only the chosen interferer is recomputed. It is drawn normally
                ' and its loop fractions are shown only while its own interference event flag is
                ' set. Otherwise it is grayed and the labels read "N/A".
                If OnlyOneInterferer Then
                    InterfererSpectrum(SelectedInterferer)
                    If SimulationObj.SystemObj.ITVRLink.Item(SelectedInterferer).InterferenceEventFlag Then
                        SetFormatInterfererSeries(False, SelectedInterferer)
                        InterfererGray = False
                        ' The fractions are formatted to four decimals, so 0.25 shows as "0.2500".
                        CFraction.Text = SimulationObj.SystemObj.ITVRLink.Item(SelectedInterferer).CarrierLoopIntFraction.ToString("0.0000")
                        DFraction.Text = SimulationObj.SystemObj.ITVRLink.Item(SelectedInterferer).DataLoopIntFraction.ToString("0.0000")
                    Else
                        SetFormatInterfererSeries(True, SelectedInterferer)
                        InterfererGray = True
                        If CFraction.Text <> "N/A" Then
                            CFraction.Text = "N/A"
                        End If
                        If DFraction.Text <> "N/A" Then
                            DFraction.Text = "N/A"
                        End If
                    End If
                Else
                    ' In all-interferer mode, only interferers with an active interference event
                    ' are recomputed. The rest keep their previous points and are just switched to
                    ' the gray format. InterfererGray ends up reflecting the last interferer in
                    ' the loop.
                    For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
                        If SimulationObj.SystemObj.ITVRLink.Item(i).InterferenceEventFlag Then
                            InterfererSpectrum(i)
                            SetFormatInterfererSeries(False, i)
                            InterfererGray = False
                            ITSpectrum.Item(i).ShowInLegend = True
                            ITSpectrum.Item(i).ShowInLegend = True
                            ITUnfiltered.Item(i).ShowInLegend = True
                            ITFilter.Item(i).ShowInLegend = True
                            ITStaticFrequency.Item(i).ShowInLegend = True

                            'only one interferer
                            If SimulationObj.SystemObj.NumberofInterferer = 1 And i = 0 Then
                                ' The fraction labels are only written when the system has exactly
                                ' one interferer. With several interferers, this loop leaves them
                                ' untouched.
                                CFraction.Text = SimulationObj.SystemObj.ITVRLink.Item(SelectedInterferer).CarrierLoopIntFraction.ToString("0.0000")
                                DFraction.Text = SimulationObj.SystemObj.ITVRLink.Item(SelectedInterferer).DataLoopIntFraction.ToString("0.0000")
                            End If
                        Else
                            SetFormatInterfererSeries(True, i)
                            InterfererGray = True
                            If SimulationObj.SystemObj.NumberofInterferer = 1 And i = 0 Then
                                If CFraction.Text <> "N/A" Then
                                    CFraction.Text = "N/A"
                                End If
                                If DFraction.Text <> "N/A" Then
                                    DFraction.Text = "N/A"
                                End If
                            End If
                        End If
                    Next
                End If

                ' This closes the BeginInit above. Points added since then become visible in one
                ' redraw.
                SpectrumChart.EndInit()

            End If

            ' Runs on both the transmitting and the silent paths, so the status banner always
            ' follows the latest link state.
            UpdateLabelINFO()
        End If
    End Sub


    ''' <summary>
    ''' Rebuilds all five point sets for one interferer: a discrete carrier or tone, a continuous
    ''' spectrum, the optional spread-spectrum part, the unfiltered spectrum and the filter curve.
    ''' The modulation scheme string picks the shape model. When the transmitter uses a Butterworth
    ''' filter, each continuous sample is divided by ButterWorthFilterAttenuation, and the
    ''' unfiltered value and the filter curve are also plotted. Samples at or below Ymin (-60) are
    ''' dropped, except in the Ranging Signal case.
    ''' </summary>
    Private Sub InterfererSpectrum(ByVal index As Integer)

        Dim ITVRLinkObj As LinkCls = SimulationObj.SystemObj.ITVRLink.Item(index)

        Dim ModulationDataPowerdBW As Double = ITVRLinkObj.Transmitter.ModulationObj.DataLeveldB
        Dim ModulationCarrierPowerdBW As Double = ITVRLinkObj.Transmitter.ModulationObj.CarrierLeveldB
        Dim ModulationCodePowerdBW As Double = ITVRLinkObj.Transmitter.ModulationObj.CodeLeveldB
        Dim ModulationTonePowerdBW As Double = ITVRLinkObj.Transmitter.ModulationObj.ToneLeveldB
        Dim ITCarrierFrequency As Double

        ' With FrequencyScaleFromHz at 1e9 the two factors cancel, so ReceivedFrequency is used
        ' unchanged. The subcarrier and bandwidth values below are divided by 1e9 to match it.
        ITCarrierFrequency = ITVRLinkObj.ReceivedFrequency * FrequencyScaleFromHz / 1000000000.0

        Dim ITSubcarrierFrequency As Double = ITVRLinkObj.Transmitter.ModulationObj.SubcarrierFrequency / FrequencyScaleFromHz
        Dim SignalLowerBoundary As Double
        Dim SignalUpperBoundary As Double
        Dim ITBW As Double
        Dim SpectrumXaxis As Double

        Dim Step1 As Double
        Dim Arg1 As Double
        Dim Arg2 As Double
        Dim Den As Double
        Dim Num As Double
        Dim DataLeveldB As Double

        Dim Filteredvalue As Double
        Dim FilterAttenuation0 As Double
        Dim HighPoint As Double
        Dim FilterAttenuation1 As Double
        Dim LowPoint As Double

        Dim Den0 As Double
        Dim Den1 As Double
        Dim Num1 As Double
        ' The sample step is ITBW / NPoints, so each bandwidth's width of spectrum gets 300
        ' samples. A span of ±25 bandwidths therefore gives about 15,000 points.
        Dim NPoints As Integer = 300


        ' All five collections are held in update mode while points are added, so the chart is not
        ' redrawn per point. Each needs its matching EndUpdate at the end of the method.
        ITFilter.Item(index).Points.BeginUpdate()
        ITSpectrum.Item(index).Points.BeginUpdate()
        ITSSSpectrum.Item(index).Points.BeginUpdate()
        ITDiscrete.Item(index).Points.BeginUpdate()
        ITUnfiltered.Item(index).Points.BeginUpdate()

        ' Clearing first makes each call a full rebuild. A scheme that adds nothing, such as an
        ' unmatched string, leaves this interferer's series empty.
        ITSpectrum.Item(index).Points.Clear()
        ITSSSpectrum.Item(index).Points.Clear()
        ITDiscrete.Item(index).Points.Clear()
        ITUnfiltered.Item(index).Points.Clear()
        ITFilter.Item(index).Points.Clear()

        ' These layout items follow the Butterworth setting of the interferer drawn by this call.
        ' When several interferers are drawn in a row, the last one decides.
        If ITVRLinkObj.Transmitter.ButterWorth Then
            LCIButterworth.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LCIUnfiltered.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LCIButterworth.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCIUnfiltered.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

        '------------- Carrier alone -------------
        Select Case ITVRLinkObj.Transmitter.ModulationObj.ModulationScheme

            ' A carrier alone is drawn as one discrete vertical bar from Ymin up to the carrier
            ' level. ITBW stays 0, so the spread-spectrum block below is skipped.
            Case "Carrier Only"
                '--- discrete spectrum sinewave
                ITDiscrete(index).Points.Add(New SeriesPoint(ITCarrierFrequency, New Double() {Ymin, ModulationCarrierPowerdBW}))
                '--- Subcarrier sinusoidal ---

            Case "Sinewave Subcarrier", "Squarewave Subcarrier"

                '--- discrete spectrum sinewave
                ITDiscrete(index).Points.Add(New SeriesPoint(ITCarrierFrequency, New Double() {Ymin, ModulationCarrierPowerdBW}))

                '--- continuous spectrum of Sinc function
                ' with roll-off from 3 dB down to -3dB down (i.e. total bw = 1/(1.64005*SymbolTime)
                ' 1.64005*SymbolTime time fo -3 dB down at fdown=0.411
                ' This is exact for one sidelobe - a good approximation to very high degree of accuracy for more sidelobes
                ' The number of sidelobes is ad hoc 25, with a low end such that
                ' when displaed, the presence of the signal in discernible with 0 Mhz frequency
                ' Note, to prevent division by zero, a very small number IS added

                ITBW = ITVRLinkObj.Transmitter.DataBandwidth / FrequencyScaleFromHz

                ' The span covers both sidebands at carrier ± subcarrier plus 25 data bandwidths
                ' beyond each. With carrier 2.0, subcarrier 0.001 and ITBW 0.0001, it runs from
                ' 1.9965 to 2.0035.
                SignalLowerBoundary = ITCarrierFrequency - ITSubcarrierFrequency - 25 * ITBW
                SignalUpperBoundary = ITCarrierFrequency + ITSubcarrierFrequency + 25 * ITBW

                ' The loop variable is a Double frequency on the chart axis. It is the X value of
                ' every point added inside the loop.
                For i = SignalLowerBoundary To SignalUpperBoundary Step ITBW / NPoints

                    ' The tiny offset keeps Arg from being exactly 0 at a sideband centre, where
                    ' Sin(Arg)/Arg would divide by zero. Near 0 the ratio is about 1, so the peak
                    ' plots at 0 dB relative.
                    Arg1 = (Math.PI / ITBW) * (i - ITCarrierFrequency - ITSubcarrierFrequency) + 0.000000001
                    Arg2 = (Math.PI / ITBW) * (i - ITCarrierFrequency + ITSubcarrierFrequency) + 0.000000001

                    'Sum of two Sinc^2 one centered at lower sideband and second at upper-sideband
                    Filteredvalue = (Math.Sin(Arg1) / Arg1) * (Math.Sin(Arg1) / Arg1) + (Math.Sin(Arg2) / Arg2) * (Math.Sin(Arg2) / Arg2)

                    ' The level is in dB relative to the sinc peak. The data power level is added
                    ' before each comparison with Ymin and before plotting.
                    DataLeveldB = 10 * Math.Log10(Filteredvalue)

                    ' With filtering on, the unfiltered sum goes to ITUnfiltered. Each sideband is
                    ' then divided by its own attenuation at its own argument, and the two are
                    ' summed again as power for ITSpectrum.
                    If ITVRLinkObj.Transmitter.ButterWorth Then
                        If (DataLeveldB + ModulationDataPowerdBW > Ymin) Then
                            ITUnfiltered.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationDataPowerdBW}))
                        End If

                        ' This is the upper-sideband term alone. The sum used above cannot be
                        ' reused, because each sideband sees a different filter attenuation.
                        Filteredvalue = (Math.Sin(Arg1) / Arg1) * (Math.Sin(Arg1) / Arg1)
                        FilterAttenuation0 = ButterWorthFilterAttenuation(Arg1, ITVRLinkObj.Transmitter.ButterWorthOrder, ITVRLinkObj.Transmitter.ButterWorthFrequency)
                        HighPoint = -10 * Math.Log10(FilterAttenuation0)
                        Den0 = (Filteredvalue) / FilterAttenuation0
                        Filteredvalue = (Math.Sin(Arg2) / Arg2) * (Math.Sin(Arg2) / Arg2)
                        FilterAttenuation1 = ButterWorthFilterAttenuation(Arg2, ITVRLinkObj.Transmitter.ButterWorthOrder, ITVRLinkObj.Transmitter.ButterWorthFrequency)
                        LowPoint = -10 * Math.Log10(FilterAttenuation1)
                        Den1 = Filteredvalue / FilterAttenuation1
                        ' The filter curve combines the two sideband attenuations as a power sum
                        ' and is capped at 0 dB. Where both attenuations are 1, the sum is
                        ' 10·log10(2) ≈ 3.01 and is clamped to 0.
                        Num1 = 10 * Math.Log10(10 ^ (HighPoint / 10) + 10 ^ (LowPoint / 10))
                        If (Num1 > 0) Then Num1 = 0
                        ' This is the filtered power sum of both sidebands, in dB relative to the
                        ' unfiltered peak.
                        DataLeveldB = 10 * Math.Log10(Den0 + Den1)
                        If (DataLeveldB + ModulationDataPowerdBW > Ymin) Then
                            ITSpectrum.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationDataPowerdBW}))
                        End If
                        If (Num1 > Ymin) Then
                            ITFilter.Item(index).Points.Add(New SeriesPoint(i, New Double() {Num1}))
                        End If

                    Else
                        If (DataLeveldB + ModulationDataPowerdBW > Ymin) Then
                            ITSpectrum.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationDataPowerdBW}))
                        End If
                    End If

                Next
            ' The continuous part is a single lobe family centred on the carrier, with no
            ' subcarrier offset, spanning ±25 data bandwidths.
            Case "BI-PHASE"

                '--- discrete spectrum sinewave
                ITDiscrete(index).Points.Add(New SeriesPoint(ITCarrierFrequency, New Double() {Ymin, ModulationCarrierPowerdBW}))

                ITBW = ITVRLinkObj.Transmitter.DataBandwidth / FrequencyScaleFromHz

                SignalLowerBoundary = ITCarrierFrequency - 25 * ITBW
                SignalUpperBoundary = ITCarrierFrequency + 25 * ITBW

                For i = SignalLowerBoundary To SignalUpperBoundary Step ITBW / NPoints

                    ' This offset is smaller than the one used in the other cases. Sin(x)^2/x is
                    ' about x near 0, so the result stays finite and plots very low, not at a
                    ' peak.
                    Arg1 = (Math.PI / ITBW) * (i - ITCarrierFrequency) + 1.0E-13

                    'Manchester Data
                    Filteredvalue = ((Math.Sin(Arg1) * Math.Sin(Arg1)) / Arg1) ^ 2


                    ' The shape is sin⁴(x)/x², which is zero at the carrier and peaks off-centre.
                    ' The log of a sample that lands on a null would be -Infinity, and the Ymin
                    ' check then drops it.
                    DataLeveldB = 10 * Math.Log10(Filteredvalue)

                    If ITVRLinkObj.Transmitter.ButterWorth Then

                        If (DataLeveldB + ModulationDataPowerdBW > Ymin) Then
                            ITUnfiltered.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationDataPowerdBW}))
                        End If

                        ' A single band needs one attenuation, so the filter curve here is simply
                        ' -10·log10 of it, with no clamp. An attenuation factor of 10 plots at -10
                        ' dB.
                        FilterAttenuation0 = ButterWorthFilterAttenuation(Arg1, ITVRLinkObj.Transmitter.ButterWorthOrder, ITVRLinkObj.Transmitter.ButterWorthFrequency)

                        Filteredvalue = Filteredvalue / FilterAttenuation0
                        LowPoint = -10 * Math.Log10(FilterAttenuation0)
                        DataLeveldB = 10 * Math.Log10(Filteredvalue)
                        If (DataLeveldB + ModulationDataPowerdBW > Ymin) Then
                            ITSpectrum.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationDataPowerdBW}))
                        End If
                        If (LowPoint > Ymin) Then
                            ITFilter.Item(index).Points.Add(New SeriesPoint(i, New Double() {LowPoint}))
                        End If

                    Else
                        If (DataLeveldB + ModulationDataPowerdBW > Ymin) Then
                            ITSpectrum.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationDataPowerdBW}))
                        End If
                    End If

                Next
            ' A plain sinc² around the carrier. Unlike the other cases, every sample is added
            ' without the Ymin cutoff and without any Butterworth handling.
            Case "Ranging Signal"

                '--- discrete spectrum sinewave
                ITDiscrete(index).Points.Add(New SeriesPoint(ITCarrierFrequency, New Double() {Ymin, ModulationCarrierPowerdBW}))

                ITBW = ITVRLinkObj.Transmitter.DataBandwidth / FrequencyScaleFromHz

                SignalLowerBoundary = ITCarrierFrequency - 25 * ITBW
                SignalUpperBoundary = ITCarrierFrequency + 25 * ITBW

                For i = SignalLowerBoundary To SignalUpperBoundary Step ITBW / NPoints

                    Arg1 = (Math.PI / ITBW) * (i - ITCarrierFrequency) + 0.000000001

                    DataLeveldB = 10 * Math.Log10((Math.Sin(Arg1) / Arg1) * (Math.Sin(Arg1) / Arg1))
                    ' The values here can fall below the visible Y range. The axis range set in
                    ' SetScaleX decides what is actually seen.
                    ITSpectrum.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationDataPowerdBW}))

                Next
            ' All four PSK variants share one sinc² model centred on the carrier, so the number of
            ' phases does not change the drawn shape.
            Case "BPSK", "QPSK", "8PSK", "16PSK"

                '--- discrete spectrum sinewave
                ITDiscrete(index).Points.Add(New SeriesPoint(ITCarrierFrequency, New Double() {Ymin, ModulationCarrierPowerdBW}))

                ITBW = ITVRLinkObj.Transmitter.DataBandwidth / FrequencyScaleFromHz

                SignalLowerBoundary = ITCarrierFrequency - 25 * ITBW
                SignalUpperBoundary = ITCarrierFrequency + 25 * ITBW

                For i = SignalLowerBoundary To SignalUpperBoundary Step ITBW / NPoints

                    ' The offset avoids dividing by zero at the carrier, where the sinc² then
                    ' evaluates to about 1, or 0 dB.
                    Arg1 = (Math.PI / ITBW) * (i - ITCarrierFrequency) + 1.0E-11

                    ' Square Wave data - (sinc function signal model) - single square data pulse filter by rectangular window
                    Filteredvalue = ((Math.Sin(Arg1)) / Arg1) * ((Math.Sin(Arg1)) / Arg1)
                    DataLeveldB = 10 * Math.Log10(Filteredvalue) 'no phase rotation signal

                    If ITVRLinkObj.Transmitter.ButterWorth Then

                        If (DataLeveldB + ModulationDataPowerdBW > Ymin) Then
                            ITUnfiltered.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationDataPowerdBW}))
                        End If

                        FilterAttenuation0 = ButterWorthFilterAttenuation(Arg1, ITVRLinkObj.Transmitter.ButterWorthOrder, ITVRLinkObj.Transmitter.ButterWorthFrequency)
                        Filteredvalue = Filteredvalue / FilterAttenuation0
                        LowPoint = -10 * Math.Log10(FilterAttenuation0)

                        DataLeveldB = 10 * Math.Log10(Filteredvalue)
                        If (DataLeveldB + ModulationDataPowerdBW > Ymin) Then
                            ITSpectrum.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationDataPowerdBW}))
                        End If
                        If (LowPoint > Ymin) Then
                            ITFilter.Item(index).Points.Add(New SeriesPoint(i, New Double() {LowPoint}))
                        End If

                    Else
                        If (DataLeveldB + ModulationDataPowerdBW > Ymin) Then
                            ITSpectrum.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationDataPowerdBW}))
                        End If
                    End If

                Next

            ' Three discrete bars are drawn: the carrier and two tones at carrier ± subcarrier,
            ' the tones at the tone level. The continuous part uses the subcarrier frequency
            ' itself as its bandwidth and is offset by the code level, not the data level.
            Case "Hybrid Ranging Signal"

                '--- hybrid ranging signal from DSN 101-18 Ranging V, sequees generation=ranging V hardware
                ' consisting of two discrete tone, a 1MHz SQUARE WAVE modulating a 15MHz carrier
                ' resulting in sinc signal from -2 MHz to +2 MHz suitable for fine range measurement, plusw a 5 kHz sine wave
                ' modulating the carrier resultingh in a msich wider signal for establishing range ambiguity of several thousand km
                '--- 15 MHz carrier
                ITDiscrete.Item(index).Points.Add(New SeriesPoint(ITCarrierFrequency, New Double() {Ymin, ModulationCarrierPowerdBW}))
                '--- 16 MHz 5 kHz sinusoidal subcarrier tone
                ITDiscrete.Item(index).Points.Add(New SeriesPoint(ITCarrierFrequency + ITSubcarrierFrequency, New Double() {Ymin, ModulationTonePowerdBW}))
                '--- 14 MHz 5 kHz sinusoidal subcarrier tone
                ITDiscrete.Item(index).Points.Add(New SeriesPoint(ITCarrierFrequency - ITSubcarrierFrequency, New Double() {Ymin, ModulationTonePowerdBW}))

                '--- ranging and sinusoidal subcarrier modulation
                ITBW = ITSubcarrierFrequency

                ' Because ITBW equals the subcarrier here, the span is carrier ± 26 subcarriers. A
                ' subcarrier of 0.001 gives ±0.026 around the carrier.
                SignalLowerBoundary = ITCarrierFrequency - ITSubcarrierFrequency - 25 * ITBW
                SignalUpperBoundary = ITCarrierFrequency + ITSubcarrierFrequency + 25 * ITBW

                For i = SignalLowerBoundary To SignalUpperBoundary Step ITBW / NPoints

                    Arg1 = (Math.PI / ITBW) * (i - ITCarrierFrequency - ITSubcarrierFrequency) + 0.000000001
                    Arg2 = (Math.PI / ITBW) * (i - ITCarrierFrequency + ITSubcarrierFrequency) + 0.000000001
                    'Sum of two Sinc^2 one centered at lower sideband and second at upper-sideband
                    Filteredvalue = ((Math.Sin(Arg1) ^ 2) / Arg1) * ((Math.Sin(Arg1) ^ 2) / Arg1) + (Math.Sin(Arg2) ^ 2 / Arg2) * (Math.Sin(Arg2) ^ 2 / Arg2)
                    ' Each term is sin⁴(x)/x², which is exactly 0 at every null. Replacing 0 with
                    ' 1e-9 gives -90 dB instead of the -Infinity that Log10(0) would return.
                    If (Filteredvalue <= 0) Then Filteredvalue = 0.000000001 'avoid log(0) case
                    DataLeveldB = 10 * Math.Log10(Filteredvalue)

                    If ITVRLinkObj.Transmitter.ButterWorth Then
                        ' The Butterworth path follows the two-sideband scheme of the subcarrier
                        ' case, but compares and plots against ModulationCodePowerdBW.
                        If (DataLeveldB + ModulationCodePowerdBW > Ymin) Then
                            ITUnfiltered.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationCodePowerdBW}))
                        End If
                        Filteredvalue = ((Math.Sin(Arg1) ^ 2) / Arg1) * ((Math.Sin(Arg1) ^ 2) / Arg1)
                        FilterAttenuation0 = ButterWorthFilterAttenuation(Arg1, ITVRLinkObj.Transmitter.ButterWorthOrder, ITVRLinkObj.Transmitter.ButterWorthFrequency)
                        HighPoint = -10 * Math.Log10(FilterAttenuation0)
                        Den0 = (Filteredvalue) / FilterAttenuation0
                        Filteredvalue = ((Math.Sin(Arg2) ^ 2) / Arg2) * ((Math.Sin(Arg2) ^ 2) / Arg2)
                        FilterAttenuation1 = ButterWorthFilterAttenuation(Arg2, ITVRLinkObj.Transmitter.ButterWorthOrder, ITVRLinkObj.Transmitter.ButterWorthFrequency)
                        LowPoint = -10 * Math.Log10(FilterAttenuation1)
                        Den1 = Filteredvalue / FilterAttenuation1
                        Num1 = 10 * Math.Log10(10 ^ (HighPoint / 10) + 10 ^ (LowPoint / 10))
                        If (Num1 > 0) Then Num1 = 0
                        DataLeveldB = 10 * Math.Log10(Den0 + Den1)
                        If (DataLeveldB + ModulationCodePowerdBW > Ymin) Then
                            ITSpectrum.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationCodePowerdBW}))
                        End If
                        If (Num1 > Ymin) Then
                            ITFilter.Item(index).Points.Add(New SeriesPoint(i, New Double() {Num1}))
                        End If
                    Else
                        If (DataLeveldB + ModulationCodePowerdBW > Ymin) Then
                            ITSpectrum.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationCodePowerdBW}))
                        End If
                    End If
                Next

            ' The band is flat: 0 dB inside carrier ± ITBW/2 and -100 dB (factor 1e-6) outside.
            ' The span is ±1.2 ITBW, and the levels carry no modulation power offset.
            Case "Noise-Density"

                ' display spectrum with magnitude units of noise density, typically dBm/Hz) (i.e., thermal noise), 
                '- NOTE: spectrum plot will have zero bandwidth, just a vertical line of strength equal to
                '- noise power specified by the noise density
                '- at onset of interference the thermal noise is no longer visible since power is reduced by 1.0E-6
                '- to represent the step discountinuty
                ITBW = ITVRLinkObj.Transmitter.DataBandwidth / FrequencyScaleFromHz

                SignalLowerBoundary = ITCarrierFrequency - 1.2 * ITBW
                SignalUpperBoundary = ITCarrierFrequency + 1.2 * ITBW

                For i = SignalLowerBoundary To SignalUpperBoundary Step ITBW / NPoints

                    Arg1 = (Math.PI / ITBW) * (i - ITCarrierFrequency) + 0.000000001

                    ' This test makes the band edges sharp. With ITBW 0.001 and carrier 2.0,
                    ' samples from 1.9995 to 2.0005 are in-band and all others fall below Ymin.
                    If (i < (ITCarrierFrequency - ITBW / 2) Or i > (ITCarrierFrequency + ITBW / 2)) Then
                        Filteredvalue = 0.000001
                        DataLeveldB = -100
                    Else
                        Filteredvalue = 1
                        DataLeveldB = 0
                    End If

                    If ITVRLinkObj.Transmitter.ButterWorth Then
                        If (DataLeveldB > Ymin) Then
                            ITUnfiltered.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB}))
                        End If
                        FilterAttenuation0 = ButterWorthFilterAttenuation(Arg1, ITVRLinkObj.Transmitter.ButterWorthOrder, ITVRLinkObj.Transmitter.ButterWorthFrequency)
                        Filteredvalue = Filteredvalue / FilterAttenuation0
                        LowPoint = -10 * Math.Log10(FilterAttenuation0)
                        DataLeveldB = 10 * Math.Log10(Filteredvalue)
                        If (DataLeveldB > Ymin) Then
                            ITSpectrum.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB}))
                        End If
                        If (LowPoint > Ymin) Then
                            ITFilter.Item(index).Points.Add(New SeriesPoint(i, New Double() {LowPoint}))
                        End If
                    Else
                        If (DataLeveldB > Ymin) Then
                            ITSpectrum.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB}))
                        End If
                    End If
                Next

                'THERMAL NOISE -PROTECTION - set to extended out of view to prevent plotting the 2 endpoints of the ZERO total ITBW
                ' Thermal noise is desired to be illustrated om the spectrum plot as a vertical line.
                ' The approach is to step incrementally across two ITBW-long intervals
                ' one centered at a point below the interference the other at a point above,
                ' a readily visible distance apart, but both outside of the field of view (i.e., they are far off scale)
                ' in which case they will not be displayed.
                ' In their place all one sees is a single vertical line.

                ITSpectrum.Item(index).Points.Add(New SeriesPoint(ITCarrierFrequency - ITBW / 2 - 1.0E-11, New Double() {-60}))
                ' Two extra points at -60 sit just outside each band edge, 1e-11 beyond ±ITBW/2.
                ' The line drops straight down at the edges instead of sloping to the next sample.
                ITSpectrum.Item(index).Points.Add(New SeriesPoint(ITCarrierFrequency + ITBW / 2 + 1.0E-11, New Double() {-60}))

        End Select

        ' This section adds a sinc² centred on the victim's received frequency, with the chip rate
        ' as its width, over the span of the scheme chosen above. It is skipped when ITBW is 0, as
        ' in the Carrier Only case, so the loop never steps by zero.
        If ITVRLinkObj.Transmitter.isVictimSpreadSpectrum AndAlso ITBW > 0 Then
            For i = SignalLowerBoundary To SignalUpperBoundary Step ITBW / NPoints

                ' The centre is the victim link's received frequency, not this interferer's
                ' carrier. The chip rate is scaled by 1e9 like every other Hz value.
                Arg1 = (Math.PI / (ITVRLinkObj.Transmitter.VictimSSChipRate / FrequencyScaleFromHz)) * (i - SimulationObj.SystemObj.VTVRLink.ReceivedFrequency) + 0.000000001
                Filteredvalue = (Math.Sin(Arg1) / Arg1) * (Math.Sin(Arg1) / Arg1)
                DataLeveldB = 10 * Math.Log10(Filteredvalue)

                If ITVRLinkObj.Transmitter.ButterWorth Then

                    If (DataLeveldB + ModulationDataPowerdBW > Ymin) Then
                        ITUnfiltered.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationDataPowerdBW}))
                    End If

                    FilterAttenuation0 = ButterWorthFilterAttenuation(Arg1, ITVRLinkObj.Transmitter.ButterWorthOrder, ITVRLinkObj.Transmitter.ButterWorthFrequency)
                    Filteredvalue = Filteredvalue / FilterAttenuation0
                    LowPoint = -10 * Math.Log10(FilterAttenuation0)
                    DataLeveldB = 10 * Math.Log10(Filteredvalue)
                    If (DataLeveldB + ModulationDataPowerdBW > Ymin) Then
                        ITSSSpectrum.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationDataPowerdBW}))
                    End If
                    If (LowPoint > Ymin) Then
                        ITFilter.Item(index).Points.Add(New SeriesPoint(i, New Double() {LowPoint}))
                    End If

                Else
                    If (DataLeveldB + ModulationDataPowerdBW > Ymin) Then
                        ITSSSpectrum.Item(index).Points.Add(New SeriesPoint(i, New Double() {DataLeveldB + ModulationDataPowerdBW}))
                    End If
                End If

            Next
        End If


        ' Every BeginUpdate above is closed here, so the points gathered in this call appear in
        ' one redraw.
        ITSpectrum.Item(index).Points.EndUpdate()
        ITSSSpectrum.Item(index).Points.EndUpdate()
        ITDiscrete.Item(index).Points.EndUpdate()
        ITUnfiltered.Item(index).Points.EndUpdate()
        ITFilter.Item(index).Points.EndUpdate()

    End Sub

    ''' <summary>
    ''' Applies the centre, width and Y floor typed by the user to the chart axes. It runs whenever
    ''' the centre or bandwidth box changes, and when the Y box loses focus.
    ''' </summary>
    Private Sub SetScaleX()

        If Not isInitialized Then Exit Sub

        Dim CenterFreq As Double
        Dim displaybw As Double

        Dim diagram As XYDiagram

        ' The centre is taken as typed, in chart-axis units.
        CenterFreq = TextBoxToDouble(CentreFrequency.Text)
        ' The bandwidth box is scaled by 1000 / 1e9, so an entry of 500 becomes a width of 0.0005
        ' and the axis spans centre ± 0.00025.
        displaybw = TextBoxToDouble(Bandwidth.Text) * 1000 / FrequencyScaleFromHz

        'Adjust the Y range
        If ((TextBoxToDouble(Y.Text) >= -50) And (TextBoxToDouble(Y.Text) <= -10)) Then
            ' The accepted range is -50 to -10 inclusive. -30 sets Ydisplay to -30, YminCW to -28
            ' and YminDW to -30.
            Ydisplay = TextBoxToDouble(Y.Text)
            YminCW = Ydisplay + 2
            YminDW = Ydisplay
        Else
            ' An out-of-range entry shows a warning and resets both the box and the floor to -50
            ' before the axes are applied.
            Dim frm As MsgPopUp
            frm = New MsgPopUp("WARNING!" & vbCrLf & "Admissible value: -50<Ymin<-10")
            frm.ShowDialog()
            frm.Dispose()
            Ydisplay = -50
            Y.Text = "-50"
            YminCW = Ydisplay + 2
            YminDW = Ydisplay
        End If

        ' Each axis call is guarded separately because the diagram is only an XYDiagram when the
        ' chart type provides one.
        diagram = TryCast(SpectrumChart.Diagram, XYDiagram)

        If (diagram IsNot Nothing) Then
            diagram.AxisX.WholeRange.SetMinMaxValues(CenterFreq - displaybw / 2, CenterFreq + displaybw / 2)
        End If

        If (diagram IsNot Nothing) Then
            diagram.AxisX.VisualRange.SetMinMaxValues(CenterFreq - displaybw / 2, CenterFreq + displaybw / 2)
        End If

        If (diagram IsNot Nothing) Then
            ' Only the whole range is set on Y. The top stays fixed at 6 whatever floor was
            ' chosen.
            diagram.AxisY.WholeRange.SetMinMaxValues(Ydisplay, 6)
        End If

    End Sub

    ''' <summary>
    ''' Computes a frequency window that covers both the victim band and the selected interferer's
    ''' band, with a 10% margin. It writes the result into the centre and bandwidth boxes, whose
    ''' change handler then rescales the chart through SetScaleX.
    ''' </summary>
    Private Sub AdjustPlotRange()

        Dim RXVictimfreq As Double = SimulationObj.SystemObj.VTVRLink.ReceivedFrequency
        Dim RXInterfererfreq As Double = SimulationObj.SystemObj.ITVRLink.Item(SelectedInterferer).ReceivedFrequency
        Dim displaybw As Double
        Dim VictimDataBandwidth As Double = SimulationObj.SystemObj.VTVRLink.Receiver.BWDataLoop / FrequencyScaleFromHz
        Dim VictimCarrierBandwidth As Double = SimulationObj.SystemObj.VTVRLink.Receiver.BWCarrierLoop / FrequencyScaleFromHz
        Dim UplinkVictimsubcarrierOffset As Double
        Dim MinimumFrequency As Double
        Dim MaximumFrequency As Double
        Dim DownlinkVTSubcarrierOffset As Double = 0
        ' The victim's subcarrier offset is counted only when the link is neither one-way nor has
        ' IFICflag set. Otherwise the victim band is just the received frequency ± the data-loop
        ' bandwidth.
        If Not (SimulationObj.SystemObj.VTVRLink.isOneWay Or SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag) Then
            DownlinkVTSubcarrierOffset = SimulationObj.SystemObj.VTVRLink.Transmitter.ModulationObj.SubcarrierFrequency / FrequencyScaleFromHz
        End If
        Dim DownlinkITSubcarrierOffset As Double = SimulationObj.SystemObj.ITVRLink.Item(SelectedInterferer).Transmitter.ModulationObj.SubcarrierFrequency / FrequencyScaleFromHz
        Dim DownlinkITBW As Double = SimulationObj.SystemObj.ITVRLink.Item(SelectedInterferer).Transmitter.ITBandwidth / FrequencyScaleFromHz

        ' Each band reaches ± (subcarrier offset + bandwidth) around its received frequency. The
        ' interferer uses ITBandwidth, not the data bandwidth.
        Dim VictimLowBound As Double = RXVictimfreq - DownlinkVTSubcarrierOffset - VictimDataBandwidth
        Dim VictimHighBound As Double = RXVictimfreq + DownlinkVTSubcarrierOffset + VictimDataBandwidth

        Dim InterfererHighBound As Double = RXInterfererfreq + DownlinkITSubcarrierOffset + DownlinkITBW
        Dim InterfererLowBound As Double = RXInterfererfreq - DownlinkITSubcarrierOffset - DownlinkITBW

        ' The window is the union of the two bands: the lower of the two low bounds and the higher
        ' of the two high bounds.
        If (VictimLowBound < InterfererLowBound) Then
            MinimumFrequency = VictimLowBound
        Else
            MinimumFrequency = InterfererLowBound
        End If

        If (VictimHighBound > InterfererHighBound) Then
            MaximumFrequency = VictimHighBound
        Else
            MaximumFrequency = InterfererHighBound
        End If

        ' Example: victim 2.000 ± 0.001 and interferer 2.002 ± 0.001 give 1.999 to 2.003, a span
        ' of 0.004, widened to 0.0044.
        displaybw = (MaximumFrequency - MinimumFrequency) * 1.1

        ' The midpoint of the union, 2.001 in the example above, becomes the centre text.
        CentreFrequency.Text = (MinimumFrequency + (MaximumFrequency - MinimumFrequency) / 2).ToString
        ' Multiplying by 1e6 matches the ×1000/1e9 used by SetScaleX, so 0.0044 becomes 4400.
        ' Widths of 1 or less stay fractional, so CInt does not round 0.4 down to 0.
        If (displaybw * 1000000 > 1) Then
            Bandwidth.Text = CInt(displaybw * 1000000).ToString
        Else
            Bandwidth.Text = (displaybw * 1000000).ToString
        End If

    End Sub

    ''' <summary>
    ''' One handler serves both boxes, so a change to either reapplies the full X range and the Y
    ''' floor.
    ''' </summary>
    Private Sub Chartscale_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CentreFrequency.EditValueChanged, Bandwidth.EditValueChanged

        SetScaleX()

    End Sub

    ''' <summary>
    ''' Bound to Leave rather than to value changes, so the floor is validated only once the user
    ''' moves focus away. It is then redrawn at once.
    ''' </summary>
    Private Sub Ymin_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y.Leave

        SetScaleX()
        UpdateSpectrumChart()

    End Sub

    ''' <summary>
    ''' Auto range only rewrites the text boxes. The chart follows through their change handler.
    ''' </summary>
    Private Sub AutoRangeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoRangeBtn.Click

        AdjustPlotRange()

    End Sub

    ''' <summary>
    ''' Exports the current chart as a PNG named from the setup and the step number, in single-step
    ''' mode only. On success a dialog lists the written file; on failure a message box appears.
    ''' </summary>
    Private Sub Image_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Image.Click

        Dim Filename As String
        Dim frm As MsgPopUp_ExportFile


        'Only one step
        If SimulationObj.SingleStep Then
            ' The path is the output folder, then setup name + "_Spectrum_" + step + ".png", so
            ' step 12 of setup A writes A_Spectrum_12.png.
            Filename = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_Spectrum_" & SimulationObj.iStep.ToString() & ".png"

            ' The title is set on the object returned by Clone, and the export flags pass whether
            ' the carrier and data windows are shown. The chart needs at least one title for
            ' Titles(0) to exist.
            ChartPngObj.Chart = SpectrumChart.Clone
            ChartPngObj.Chart.Titles(0).Text = SimulationObj.SetupName & "   |  Spectrum Chart"
            If ChartPngObj.ExportSpectrum(Filename, CarrierWindowFlag, DataWindowFlag) Then
                frm = New MsgPopUp_ExportFile
                frm.addFile(Filename)
                frm.ShowDialog()
                frm.Dispose()
            Else
                Dim frm2 As MsgPopUp
                frm2 = New MsgPopUp("EXPORT FAILED!")
                frm2.ShowDialog()
                frm2.Dispose()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens a print preview only in single-step mode and only when the chart reports that printing
    ''' is available.
    ''' </summary>
    Private Sub Print_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Print.Click

        'Only one step
        If SimulationObj.SingleStep Then
            If SpectrumChart.IsPrintingAvailable Then
                SpectrumChart.ShowRibbonPrintPreview()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Exports the chart during a background run without any dialog, using either the auto range or
    ''' a fixed window. The result of ExportSpectrum is not checked.
    ''' </summary>
    Public Sub BGExportImage(ByVal Auto As Boolean, ByVal BGFreq As Double, ByVal BGBW As Double)

        Dim Filename As String
        Filename = SimulationObj.SetupName & "_SpectrumChart_" & SimulationObj.iStep.ToString() & ".png"

        ' Auto mode goes through AdjustPlotRange and its text-box handler. Manual mode sets the
        ' axes directly and bypasses the boxes and Ydisplay.
        If Auto Then
            AdjustPlotRange()
        Else
            Dim diagram As XYDiagram
            diagram = TryCast(SpectrumChart.Diagram, XYDiagram)
            If (diagram IsNot Nothing) Then
                ' The half-width is BGBW / 2000, so BGBW 4 around 2.0 gives 1.998 to 2.002. Y is
                ' fixed at -50 to 4.
                diagram.AxisX.WholeRange.SetMinMaxValues(BGFreq - BGBW / 2000, BGFreq + BGBW / 2000)
            End If
            If (diagram IsNot Nothing) Then
                diagram.AxisX.VisualRange.SetMinMaxValues(BGFreq - BGBW / 2000, BGFreq + BGBW / 2000)
            End If
            If (diagram IsNot Nothing) Then
                diagram.AxisY.WholeRange.SetMinMaxValues(-50, 4)
            End If
        End If

        'the background export method, exports chart with auto/manual setting
        'if not single step
        Filename = SimulationObj.OutputFolderPath & "\" & SimulationObj.SetupName & "_Spectrum_" & SimulationObj.iStep.ToString() & ".png"
        ' Uses the same file name pattern and title as Image_Click, so a background export and a
        ' manual export of the same step write to the same path.
        ChartPngObj.Chart = SpectrumChart.Clone
        ChartPngObj.Chart.Titles(0).Text = SimulationObj.SetupName & "   |  Spectrum Chart"
        ChartPngObj.ExportSpectrum(Filename, CarrierWindowFlag, DataWindowFlag)

    End Sub

    ''' <summary>
    ''' Entry 0 switches back to all-interferer mode. Any other entry sets single mode and marks the
    ''' selection as changed, so the next refresh picks it up and hides the others.
    ''' </summary>
    Private Sub ChooseInterferer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChooseInterferer.SelectedIndexChanged

        ' Going back to all-interferer mode does not restore the points cleared for the hidden
        ' interferers. They refill only as the loop recomputes interferers with an active
        ' interference event.
        If (ChooseInterferer.SelectedIndex = 0) Then
            OnlyOneInterferer = False
        Else
            OnlyOneInterferer = True
            ChangeInterferer = True
        End If

        UpdateSpectrumChart()

    End Sub

    ''' <summary>
    ''' Sets the status banner using a fixed priority. A system-wide interference event wins.
    ''' Otherwise the victim link's visibility and transmission choose among "not visible" (gray),
    ''' "visible, no transmission" (light green) and "transmitting, no interference" (dark green).
    ''' </summary>
    Private Sub UpdateLabelINFO()

        ' Interference is tested before visibility, so the red banner shows even when the victim
        ' link is not visible.
        If SimulationObj.SystemObj.InterferenceEventFlag Then
            LCStatus.Text = "INTERFERENCE ON GOING"
            LCStatus.BackColor = Color.DarkRed
            Exit Sub
        ElseIf Not SimulationObj.SystemObj.InterferenceEventFlag Then
            If SimulationObj.SystemObj.VTVRLink.LinkVisibility Then
                If Not SimulationObj.SystemObj.VTVRLink.LinkTransmission Then
                    LCStatus.Text = "VICTIM TX is VISIBLE by VICTIM RX  - NO TRANSMISSION"
                    LCStatus.BackColor = Color.LightGreen
                    Exit Sub
                ElseIf SimulationObj.SystemObj.VTVRLink.LinkTransmission Then
                    LCStatus.Text = "VICTIM TX is TRANSMITTING to VICTIM RX - NO INTERFERENCE"
                    LCStatus.BackColor = Color.DarkGreen
                    Exit Sub
                End If
            ElseIf Not SimulationObj.SystemObj.VTVRLink.LinkVisibility Then
                LCStatus.Text = "VICTIM TX is NOT VISIBLE by VICTIM RX"
                LCStatus.BackColor = Color.Gray
                Exit Sub
            End If
        End If

    End Sub

End Class
