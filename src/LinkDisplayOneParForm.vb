''' <summary>
''' Fills the labels of a results form for one interferer and writes these results as a fixed-width
''' text report. Initialize must run first: it stores the system object and picks the aggregated
''' statistics when present, else the first single-link entry. UpdateAll refreshes four panes:
''' geometry, link budget, link info and interference assessment. The first three read the
''' interferer links at the given index, while the assessment reads interferer 0 or the aggregated
''' metrics. CreateDoc walks every interferer, collects lines in the outFile buffer and copies them
''' into a rich-text document in a monospaced font so the padded columns line up.
''' </summary>
Public Class LinkDisplayOneParForm
    ''' <summary>
    ''' Set by Initialize and read by every other method, so Initialize must be called before any
    ''' update or CreateDoc. It supplies the victim link, the interferer link lists, the criteria
    ''' and the aggregated metrics.
    ''' </summary>
    Dim SystemObj As SystemCls
    ''' <summary>
    ''' Statistics source chosen in Initialize. Its isAggregated flag decides, in UpdateInterference
    ''' and CreateDoc, whether current levels come from SystemObj.AggregatedMetrics or from
    ''' ITVRLink(0). Its MarginMin, TotalEvents, NumberOfBurst and VTVRContact feed the assessment
    ''' rows.
    ''' </summary>
    Dim ResultsStatisticsObj As ResultsStatisticsCls
    Dim RedColor As String = "<color=153,0,0>"
    Dim GreenColor As String = "<color=0,153,0>"
    ''' <summary>
    ''' Report line buffer filled by CreateDoc. It is cleared at the start of each call, so a second
    ''' call rebuilds the report rather than appending to the previous one.
    ''' </summary>
    Dim outFile As New List(Of String)

    ''' <summary>
    ''' Must run before any other method. SimulationResults only decides which statistics the
    ''' assessment pane and the report show; everything else is read from the stored system object
    ''' each time an update runs.
    ''' </summary>
    Public Sub Initialize(ByRef _SystemObj As SystemCls, ByVal SimulationResults As ResultsStatisticsMgmCls)
        SystemObj = _SystemObj

        'Check Format
        If SimulationResults.AggregatedStatisticsObj IsNot Nothing Then
            ResultsStatisticsObj = SimulationResults.AggregatedStatisticsObj
        End If
        ' Aggregated statistics take priority. Otherwise the first entry of
        ' SingleLinkStatisticsList is used, so that list needs at least one entry whenever no
        ' aggregated statistics exist, because index 0 is read without a check.
        If SimulationResults.AggregatedStatisticsObj Is Nothing Then
            ResultsStatisticsObj = SimulationResults.SingleLinkStatisticsList(0)
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the four panes for the zero-based interferer index. The first three methods use
    ''' index to pick the link. UpdateInterference takes no index and shows interferer 0 or the
    ''' aggregated values, so its content does not depend on index.
    ''' </summary>
    Public Sub UpdateAll(ByVal index As Integer)
        UpdatePosition(index)
        UpdateLinkBudget(index)
        UpdateInfo(index)
        UpdateInterference()
    End Sub

    Public Sub UpdatePosition(ByVal index As Integer)
        '##############################################################################
        '#                                                                            #
        '# Subroutine: UpdatePosition                                                 #
        '#                                                                            #
        '# Description: This subroutine displayes the link geometry of the selected   #
        '#              link                                                          #
        '#                                                                            #
        '##############################################################################
        Dim LCNMobile As String = " ######0.00 km"
        ' The leading space in both formats pads every value, and the unit text is copied
        ' literally into the result. For example, 1234.5 formats as ' 1234.50 km' and 45.678 as '
        ' 45.68 °'.
        Dim LCNAngle As String = " ###0.00 °"
        Dim RLCVTVRIT As String = ""
        ' Each of these strings is one display column, with one line per station in the order VT,
        ' VR, IT, IR. RLCVT holds the IDs, RLCVTVRIT the row captions, RLCVTN, RLCVRN and RLCITN
        ' the three position components, and RLCVTE, RLCVRE and RLCITE the longitude, latitude and
        ' altitude. Line k of every column must describe the same station, so each branch below
        ' appends to all eight together.
        Dim RLCVT, RLCVTN, RLCVTE, RLCVRN, RLCVRE, RLCITN, RLCITE As String
        Dim RLCVTID As String = SystemObj.VTVRLink.Receiver.PlayerID.ToString
        Dim RLCVTX As String = SystemObj.VTVRLink.Receiver.Position(0).ToString(LCNMobile, culture_enUS)
        Dim RLCVTY As String = SystemObj.VTVRLink.Receiver.Position(1).ToString(LCNMobile, culture_enUS)
        Dim RLCVTZ As String = SystemObj.VTVRLink.Receiver.Position(2).ToString(LCNMobile, culture_enUS)
        Dim RLCVTLong As String = SystemObj.VTVRLink.Receiver.Longitude.ToString(LCNAngle, culture_enUS)
        Dim RLCVTLat As String = SystemObj.VTVRLink.Receiver.Latitude.ToString(LCNAngle, culture_enUS)
        Dim RLCVTAlt As String = SystemObj.VTVRLink.Receiver.Altitude.ToString(LCNMobile, culture_enUS)

        ' When IFICflag is set, the victim transmitter is shown as well and its row goes first,
        ' above the victim receiver. Otherwise the columns start with the victim receiver alone.
        ' Every line here ends with vbCrLf so the interferer rows can be appended directly.
        If (SystemObj.VTVRLink.Receiver.IFICflag = True) Then
            Dim RLCITID As String = SystemObj.VTVRLink.Transmitter.PlayerID.ToString
            Dim RLCITX As String = SystemObj.VTVRLink.Transmitter.Position(0).ToString(LCNMobile, culture_enUS)
            Dim RLCITY As String = SystemObj.VTVRLink.Transmitter.Position(1).ToString(LCNMobile, culture_enUS)
            Dim RLCITZ As String = SystemObj.VTVRLink.Transmitter.Position(2).ToString(LCNMobile, culture_enUS)
            Dim RLCITLong As String = SystemObj.VTVRLink.Transmitter.Longitude.ToString(LCNAngle, culture_enUS)
            Dim RLCITLat As String = SystemObj.VTVRLink.Transmitter.Latitude.ToString(LCNAngle, culture_enUS)
            Dim RLCITAlt As String = SystemObj.VTVRLink.Transmitter.Altitude.ToString(LCNMobile, culture_enUS)
            ' Victim transmitter first and receiver second, in every column alike.
            RLCVT = RLCITID & vbCrLf & RLCVTID & vbCrLf
            RLCVTVRIT = "VICTIM TRANSMITTER" & vbCrLf & "VICTIM RECEIVER" & vbCrLf
            RLCVTN = RLCITX & vbCrLf & RLCVTX & vbCrLf
            RLCVRN = RLCITY & vbCrLf & RLCVTY & vbCrLf
            RLCITN = RLCITZ & vbCrLf & RLCVTZ & vbCrLf
            RLCVTE = RLCITLong & vbCrLf & RLCVTLong & vbCrLf
            RLCVRE = RLCITLat & vbCrLf & RLCVTLat & vbCrLf
            RLCITE = RLCITAlt & vbCrLf & RLCVTAlt & vbCrLf
        Else
            RLCVT = RLCVTID & vbCrLf
            RLCVTVRIT = "VICTIM RECEIVER" & vbCrLf
            RLCVTN = RLCVTX & vbCrLf
            RLCVRN = RLCVTY & vbCrLf
            RLCITN = RLCVTZ & vbCrLf
            RLCVTE = RLCVTLong & vbCrLf
            RLCVRE = RLCVTLat & vbCrLf
            RLCITE = RLCVTAlt & vbCrLf
        End If
        ' The interferer rows come from ITIRLink, not from ITVRLink as in the other panes. The
        ' transmitter row is always added; the receiver row is added only when that interferer
        ' link is two-way.
        Dim RLCVRIT As String = "IT - " & SystemObj.ITIRLink(index).Transmitter.PlayerID
        Dim RLCIRIDX As String = SystemObj.ITIRLink(index).Transmitter.Position(0).ToString(LCNMobile, culture_enUS)
        Dim RLCIRIDY As String = SystemObj.ITIRLink(index).Transmitter.Position(1).ToString(LCNMobile, culture_enUS)
        Dim RLCIRIDZ As String = SystemObj.ITIRLink(index).Transmitter.Position(2).ToString(LCNMobile, culture_enUS)
        Dim RLCIRIDLong As String = SystemObj.ITIRLink(index).Transmitter.Longitude.ToString(LCNAngle, culture_enUS)
        Dim RLCIRIDLat As String = SystemObj.ITIRLink(index).Transmitter.Latitude.ToString(LCNAngle, culture_enUS)
        Dim RLCIRIDAlt As String = SystemObj.ITIRLink(index).Transmitter.Altitude.ToString(LCNMobile, culture_enUS)
        ' A one-way interferer link contributes only its transmitter row, so the caption column
        ' ends with 'INTERFERER TRANSMITTER'.
        If SystemObj.ITIRLink(index).isOneWay = False Then
            Dim RLCIRID As String = "IR  - " & SystemObj.ITIRLink(index).Receiver.PlayerID
            Dim RLCIRX As String = SystemObj.ITIRLink(index).Receiver.Position(0).ToString(LCNMobile, culture_enUS)
            Dim RLCIRY As String = SystemObj.ITIRLink(index).Receiver.Position(1).ToString(LCNMobile, culture_enUS)
            Dim RLCIRZ As String = SystemObj.ITIRLink(index).Receiver.Position(2).ToString(LCNMobile, culture_enUS)
            Dim RLCIRLong As String = SystemObj.ITIRLink(index).Receiver.Longitude.ToString(LCNAngle, culture_enUS)
            Dim RLCIRLat As String = SystemObj.ITIRLink(index).Receiver.Latitude.ToString(LCNAngle, culture_enUS)
            Dim RLCIRAlt As String = SystemObj.ITIRLink(index).Receiver.Altitude.ToString(LCNMobile, culture_enUS)

            ' The last row added in either branch has no trailing vbCrLf, so the columns end
            ' without an empty line. With IFICflag set and a two-way interferer, each column has
            ' four lines: VT, VR, IT and IR.
            RLCVT = RLCVT & RLCVRIT & vbCrLf & RLCIRID
            RLCVTVRIT = RLCVTVRIT & "INTERFERER TRANSMITTER" & vbCrLf & "INTERFERER RECEIVER"
            RLCVTN = RLCVTN & RLCIRIDX & vbCrLf & RLCIRX
            RLCVRN = RLCVRN & RLCIRIDY & vbCrLf & RLCIRY
            RLCITN = RLCITN & RLCIRIDZ & vbCrLf & RLCIRZ
            RLCVTE = RLCVTE & RLCIRIDLong & vbCrLf & RLCIRLong
            RLCVRE = RLCVRE & RLCIRIDLat & vbCrLf & RLCIRLat
            RLCITE = RLCITE & RLCIRIDAlt & vbCrLf & RLCIRAlt
        Else
            RLCVT = RLCVT & RLCVRIT
            RLCVTVRIT = RLCVTVRIT & "INTERFERER TRANSMITTER"
            RLCVTN = RLCVTN & RLCIRIDX
            RLCVRN = RLCVRN & RLCIRIDY
            RLCITN = RLCITN & RLCIRIDZ
            RLCVTE = RLCVTE & RLCIRIDLong
            RLCVRE = RLCVRE & RLCIRIDLat
            RLCITE = RLCITE & RLCIRIDAlt
        End If

        'Assign Values And Display Values
        ColumnID.Text = RLCVT
        ' All eight labels are overwritten on every call, so no row from a previously selected
        ' index remains.
        GeomLabel.Text = RLCVTVRIT
        ColumnX.Text = RLCVTN
        ColumnY.Text = RLCVRN
        ColumnZ.Text = RLCITN
        ColumnLong.Text = RLCVTE
        ColumnsLat.Text = RLCVRE
        ColumnAlt.Text = RLCITE
    End Sub

    ''' <summary>
    ''' Shows the budget of the interferer-to-victim-receiver link ITVRLink(index) in two aligned
    ''' labels: captions in LinkBudgetLabel and values in LinkBudget, one row per line. There are
    ''' three layouts. A single link with an interference event gets the full budget, a multiple
    ''' link gets the interference density only, and a link without an event gets a no-interference
    ''' message. The caption text itself serves as state to tell which layout is showing.
    ''' </summary>
    Public Sub UpdateLinkBudget(ByVal index As Integer)
        Dim LinkVTVR As LinkCls = SystemObj.VTVRLink
        ' Here index selects from ITVRLink, while UpdatePosition uses ITIRLink with the same
        ' index. For UpdateAll to run, index must be in range for both lists.
        Dim Link As LinkCls = SystemObj.ITVRLink(index)

        Dim RLCVRITC4 As String = " "
        Dim RLCITTXPL4 As String = " "
        Dim RLCITGTX4 As String = " "
        Dim RLCITLS4 As String = " "
        Dim RLCITCA4 As String = " "
        Dim RLCITGRX4 As String = " "
        Dim RLCITDEG4 As String = " "
        Dim RLCITPL4 As String = " "
        Dim RLCITFI4 As String = " "
        Dim RLCITPR4 As String = " "
        Dim RLCIRIO4 As String = " "
        Dim RLCNRF4 As String = ""
        Dim RLCVRITC As String
        Dim LCNAngle As String = "##0.00 °"
        Dim GreenColor As String = "<color=0,153,0>"


        ' This interferer's own event flag decides the layout, not the system-wide flag that
        ' UpdateInterference tests.
        If (SystemObj.ITVRLink(index).InterferenceEventFlag = True) Then
            If Not SystemObj.ITVRLink(index).isMultipleLink Then


                ' Captions are rebuilt while the label holds the single-space placeholder that
                ' the no-interference branch below writes, or the single caption that the
                ' multiple-link branch writes. Any other text in the label is left as it is.
                If LinkBudgetLabel.Text = " " Or LinkBudgetLabel.Text = "Received Interference density" Then
                    LinkBudgetLabel.Text = "Interferer transmitter power:" & vbCrLf & "Antenna gain towards Victim:" & vbCrLf & "Space loss towards victim:" & vbCrLf & "Antenna gain towards transmitter:" & vbCrLf & "Degradation in victim receiver:" & vbCrLf & "Polaris. and propag. losses:" & vbCrLf & "Fractional interference:" & vbCrLf & "Received power level" & vbCrLf & "Received Interference density"
                    ' The noise caption is appended only when IFICflag is set, matching the extra
                    ' value row added below. The two checks must stay in step, or captions and
                    ' values shift by one line.
                    If SystemObj.VTVRLink.Receiver.IFICflag Then
                        LinkBudgetLabel.Text = LinkBudgetLabel.Text & vbCrLf & "Noise power in receiver:"
                    End If
                End If

                ' Each format carries its unit into the string. For example, a TXPower of 10.5
                ' gives '10.500 dBW'.
                RLCITTXPL4 = Link.Transmitter.TXPower.ToString("##0.000 dBW", culture_enUS) 'Interferer transmitter power [dBw]
                RLCITGTX4 = Link.TXGain.ToString("#0.00 dBi", culture_enUS) 'Antenna gain towards Victim [dBi]
                RLCITLS4 = Link.SpaceLoss.ToString("##0.00 dB", culture_enUS) 'Space loss towards victim [dB]
                RLCITCA4 = (Link.TXCrossAngle * 57.29577951308232).ToString(LCNAngle, culture_enUS) 'Cross angle [deg]
                RLCITGRX4 = Link.RXGain.ToString("#0.00 dBi", culture_enUS) 'Antenna gain towards transmitter [dBi]
                ' Polarisation and propagation losses are shown as one figure: the sum of the
                ' transmitter's EnvAttenuation and PolarisationLoss. For example, 1.2 and 0.5 give
                ' '1.70 dB'.
                RLCITPL4 = (Link.Transmitter.EnvAttenuation + Link.Transmitter.PolarisationLoss).ToString("##0.00 dB", culture_enUS) 'Polaris. and propag. losses [dB]
                ' DataLoopIntFraction is a linear ratio converted to decibels. A value of 0.5
                ' gives 10·log10(0.5) ≈ -3.01 dB, and 1 gives 0.00 dB.
                RLCITFI4 = (10 * System.Math.Log10(Link.DataLoopIntFraction)).ToString("##0.00 dB", culture_enUS) 'Fraction interf. [dB]
                RLCITPR4 = Link.DataLoopIdB.ToString("##0.000 dBW", culture_enUS) 'Received power [dBw]
                RLCITDEG4 = Link.Receiver.TechDegDataLoop.ToString("##0.00 dB", culture_enUS) 'Degradation in victim receiver [dB]
                RLCIRIO4 = Link.Io.ToString("#####0.00 dBW/kHz", culture_enUS) 'Received Interference density [dBW/kHz]
                ' Values are joined in the same order as the captions above: power, gain towards
                ' the victim, space loss, gain towards the transmitter, degradation, losses,
                ' fraction, received power and density. Reordering one list without the other
                ' misaligns the rows.
                LinkBudget.Text = RLCITTXPL4 & vbCrLf & RLCITGTX4 & vbCrLf & RLCITLS4 & vbCrLf & RLCITGRX4 & vbCrLf & RLCITDEG4 & vbCrLf & RLCITPL4 & vbCrLf & RLCITFI4 & vbCrLf & RLCITPR4 & vbCrLf & RLCIRIO4

                If SystemObj.VTVRLink.Receiver.IFICflag Then
                    ' Noise power comes from the victim link's own receiver, not from the
                    ' interferer link. It is appended as a tenth row under the caption added
                    ' above.
                    RLCNRF4 = LinkVTVR.Receiver.DataNoiseLevel.ToString("##0.000 dBW", culture_enUS) 'Noise power in receiver[dBw]
                    LinkBudget.Text = LinkBudget.Text & vbCrLf & RLCNRF4
                End If
            Else
                ' A multiple link shows only the interference density, and the empty lines push
                ' the pointer to the stations display further down. Writing the single caption
                ' here lets the single-link branch recognise it and rebuild the full caption list
                ' on a later call.
                RLCIRIO4 = Link.Io.ToString("#####0.00 dBW/kHz", culture_enUS) 'Received Interference density [dBW/kHz]
                LinkBudget.Text = RLCIRIO4 & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "FOR MORE DETAILS" & vbCrLf & "OPEN STATIONS DISPLAY"

                LinkBudgetLabel.Text = "Received Interference density"

            End If
        Else
            ' The single-space caption is the placeholder the single-link branch checks for before
            ' rebuilding its captions. The value label gets four line breaks and the green color
            ' tag, so the message appears lower in the pane, in green.
            LinkBudgetLabel.Text = " "
            LinkBudget.Text = vbCrLf & vbCrLf & vbCrLf & vbCrLf & GreenColor & "NO INTERFERENCE</color>"
        End If

    End Sub

    ''' <summary>
    ''' Fills InfoLabel with captions and InfoValue with values for ITVRLink(index), building both
    ''' texts line by line in parallel. Three flags shape the content. IFICflag adds the victim-link
    ''' rows, isOneWay of the victim link adds the interferer-only rows, and isMultipleLink of the
    ''' interferer cuts either section down to frequencies plus a pointer to the stations display.
    ''' With no interference event on this link, both labels get a single space.
    ''' </summary>
    Public Sub UpdateInfo(ByVal index As Integer)
        Dim LinkVTVR As LinkCls = SystemObj.VTVRLink
        Dim Link As LinkCls = SystemObj.ITVRLink(index)

        Dim LCNAngle As String = " ###0.00 °"
        Dim RLCVTRA5 As String = ""
        Dim RLCVTRR5 As String = ""
        Dim RLCVTRF5 As String = ""
        Dim RLCVTIRA5 As String = ""
        Dim RLCVTIRR5 As String = ""
        Dim RLCVTIRF5 As String = ""
        Dim RLCVTDSFR5 As String = ""
        Dim RLCVTDRR5 As String = ""
        Dim RLCITRSFR5 As String = ""
        Dim RLCITDSFR5 As String = ""
        Dim RLCITDRR5 As String = ""
        Dim RLCECVRTX5 As String = ""
        Dim RLCECTXVR5 As String = ""
        Dim RLCECVTTX5 As String = ""
        Dim RLCECTXVT5 As String = ""
        Dim RLCVRXTXA5 As String = ""
        Dim RLCTXRXA5 As String = ""
        Dim RLCECVRIT5 As String = ""
        Dim RLCECITVR5 As String = ""
        Dim LCNRLCELV5 As String = ""
        Dim RLCVRRXRX As String = ""
        Dim RLCVRRR As String = ""
        Dim RLCITFR As String = ""
        Dim RLCITRSFR As String = ""
        Dim RLCITDSFR As String = ""
        Dim RLCITDRR As String = ""
        Dim RLCELV5 As String = ""
        Dim RLCVIRCA5 As String = ""
        Dim RLCITVRA5 As String = ""
        Dim RLCITGRX5 As String = ""
        Dim RLCITGTX5 As String = ""
        Dim RLCVRITC As String


        If (Link.InterferenceEventFlag = True) Then
            ' The victim-link section is written only when the victim receiver has IFICflag set.
            ' Its first line assigns the labels rather than appending, which discards any text
            ' from an earlier call.
            If (SystemObj.VTVRLink.Receiver.IFICflag = True) Then

                If Not SystemObj.ITVRLink(index).isMultipleLink Then


                    RLCVTRR5 = LinkVTVR.RangeTXRX.ToString("######0.0000 km", culture_enUS) 'Victim Link Range [Km]
                    RLCVTDRR5 = LinkVTVR.RangeRateTXRX.ToString("#######0.0000 km/s", culture_enUS) 'Victim Link Range Rate [Km/s]
                    RLCVTIRF5 = LinkVTVR.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS) 'Victim Link Nominal Frequency [GHz]
                    RLCITRSFR5 = LinkVTVR.ReceivedFrequency.ToString("##0.000000 GHz", culture_enUS) 'Victim Link Received Frequency [GHz]
                    RLCITDSFR5 = LinkVTVR.Doppler.ToString("#######0.00 kHz", culture_enUS) 'Victim Link Doppler [kHz]
                    RLCITDRR5 = LinkVTVR.DopplerRate.ToString("#######0.00 kHz/s", culture_enUS) 'Victim Link Doppler Rate [kHz/s]

                    ' These rows mirror the victim rows above (range, range rate, nominal and
                    ' received frequency, Doppler and Doppler rate), but for ITVRLink(index).
                    RLCVRRXRX = Link.RangeTXRX.ToString("######0.0000 km", culture_enUS) 'Interference Link Range [Km]
                    RLCVRRR = Link.RangeRateTXRX.ToString("#######0.0000 km/s", culture_enUS) 'Interference Link Range Rate [Km/s]
                    RLCITFR = Link.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS) 'IT Link Nominal Frequency [GHz]
                    RLCITRSFR = Link.ReceivedFrequency.ToString("##0.000000 GHz", culture_enUS) 'IT Link Received Frequency [GHz]
                    RLCITDSFR = Link.Doppler.ToString("#######0.00 kHz", culture_enUS) 'IT Link Doppler [kHz]
                    RLCITDRR = Link.DopplerRate.ToString("#######0.00 kHz/s", culture_enUS) 'IT Link Doppler Rate [kHz/s]

                    ' Every caption line added to InfoLabel is matched by exactly one value line
                    ' added to InfoValue, including the empty separator lines from doubled vbCrLf.
                    ' This keeps the two labels row-aligned when shown side by side; pairs use
                    ' 'value | value' to match captions naming two quantities.
                    InfoLabel.Text = "Victim Link  -  Range | Range Rate" & vbCrLf
                    InfoValue.Text = RLCVTRR5 & "  |  " & RLCVTDRR5 & vbCrLf
                    InfoLabel.Text = InfoLabel.Text & "Interference Link  -  Range | Range Rate" & vbCrLf & vbCrLf
                    InfoValue.Text = InfoValue.Text & RLCVRRXRX & "  |  " & RLCVRRR & vbCrLf & vbCrLf

                    InfoLabel.Text = InfoLabel.Text & "Victim Frequency  -  Nominal | Received" & vbCrLf & "Victim Link Doppler | Doppler Rate" & vbCrLf
                    InfoValue.Text = InfoValue.Text & RLCVTIRF5 & "  |  " & RLCITRSFR5 & vbCrLf & RLCITDSFR5 & "  |  " & RLCITDRR5 & vbCrLf
                    InfoLabel.Text = InfoLabel.Text & "IT Frequency  -  Nominal | Received" & vbCrLf & "IT Link  -  Doppler | Doppler Rate" & vbCrLf & vbCrLf
                    InfoValue.Text = InfoValue.Text & RLCITFR & "  |  " & RLCITRSFR & vbCrLf & RLCITDSFR & "  |  " & RLCITDRR & vbCrLf & vbCrLf

                    ' The Earth-centre angles are converted from radians with 180/π, so 0.5 rad
                    ' becomes ' 28.65 °'. The caption lists EC-VT-VR first, so the TX angle is
                    ' written before the RX angle.
                    RLCECVRTX5 = (LinkVTVR.AngleECRXTX * 57.29577951308232).ToString(LCNAngle, culture_enUS) 'Angle EC-VR-VT [deg]
                    RLCECTXVR5 = (LinkVTVR.AngleECTXRX * 57.29577951308232).ToString(LCNAngle, culture_enUS) 'Angle EC-VT-VR [deg]

                    InfoLabel.Text = InfoLabel.Text & "Angle  EC-VT-VR | EC-VR-VT" & vbCrLf
                    InfoValue.Text = InfoValue.Text & RLCECTXVR5 & "  |  " & RLCECVRTX5 & vbCrLf

                    ' For an 'ES' victim receiver, the victim transmitter's elevation is added. It
                    ' is formatted as stored, without the radian conversion applied to the angles
                    ' above.
                    If LinkVTVR.Receiver.PlayerType = "ES" Then
                        LCNRLCELV5 = LinkVTVR.TXElevationRX.ToString(LCNAngle, culture_enUS) 'Victim Transmitter Elevation Angle [deg]
                        InfoLabel.Text = InfoLabel.Text & "Victim Transmitter Elevation Angle" & vbCrLf
                        InfoValue.Text = InfoValue.Text & LCNRLCELV5 & vbCrLf
                    End If

                    RLCECVRIT5 = (Link.AngleECRXTX * 57.29577951308232).ToString(LCNAngle, culture_enUS) 'Angle EC-VR-IT [deg]
                    RLCECITVR5 = (Link.AngleECTXRX * 57.29577951308232).ToString(LCNAngle, culture_enUS) 'Angle EC-IT-VR [deg]

                    InfoLabel.Text = InfoLabel.Text & "Angle  EC-IT-VR | EC-VR-IT" & vbCrLf
                    InfoValue.Text = InfoValue.Text & RLCECITVR5 & "  |  " & RLCECVRIT5 & vbCrLf

                    ' For 'FSS' or 'RADAR' victim receivers, the interferer link's elevation is
                    ' shown. VB's Or evaluates both comparisons, and the row appears if either one
                    ' matches.
                    If LinkVTVR.Receiver.PlayerType = "FSS" Or LinkVTVR.Receiver.PlayerType = "RADAR" Then
                        InfoLabel.Text = InfoLabel.Text & "Elevation Angle" & vbCrLf
                        RLCELV5 = Link.TXElevationRX.ToString(LCNAngle, culture_enUS) 'Elevation Angle [deg]
                        InfoValue.Text = InfoValue.Text & RLCELV5 & vbCrLf
                    End If

                    ' Cross angles are converted from radians the same way. Each is paired with
                    ' the antenna gain at the same end of the link, receiver side first.
                    RLCVIRCA5 = (Link.RXCrossAngle * 57.29577951308232).ToString(LCNAngle, culture_enUS) 'Angle VR-IT [deg]
                    RLCITVRA5 = (Link.TXCrossAngle * 57.29577951308232).ToString(LCNAngle, culture_enUS) 'Angle IT-VR [deg]
                    RLCITGRX5 = Link.RXGain.ToString("#0.00 dBi", culture_enUS) 'Antenna gain towards transmitter [dBi]
                    RLCITGTX5 = Link.TXGain.ToString("#0.00 dBi", culture_enUS) 'Antenna gain towards Victim [dBi]

                    InfoLabel.Text = InfoLabel.Text & vbCrLf & "VR-IT Antenna Angle | Gain" & vbCrLf & "IT-VR Antenna Angle | Gain"
                    InfoValue.Text = InfoValue.Text & vbCrLf & RLCVIRCA5 & "  |  " & RLCITGRX5 & vbCrLf & RLCITVRA5 & "  |  " & RLCITGTX5


                Else

                    ' The multiple-link variant keeps the victim range, frequency and Doppler
                    ' rows, the two IT frequencies, the victim Earth-centre angles and the
                    ' elevations. It drops the interferer range, Doppler and antenna rows, then
                    ' points to the stations display.
                    RLCVTRR5 = LinkVTVR.RangeTXRX.ToString("######0.0000 km", culture_enUS) 'Victim Link Range [Km]
                    RLCVTDRR5 = LinkVTVR.RangeRateTXRX.ToString("#######0.0000 km/s", culture_enUS) 'Victim Link Range Rate [Km/s]
                    RLCVTIRF5 = LinkVTVR.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS) 'Victim Link Nominal Frequency [GHz]
                    RLCITRSFR5 = LinkVTVR.ReceivedFrequency.ToString("##0.000000 GHz", culture_enUS) 'Victim Link Received Frequency [GHz]
                    RLCITDSFR5 = LinkVTVR.Doppler.ToString("#######0.00 kHz", culture_enUS) 'Victim Link Doppler [kHz]
                    RLCITDRR5 = LinkVTVR.DopplerRate.ToString("#######0.00 kHz/s", culture_enUS) 'Victim Link Doppler Rate [kHz/s]

                    RLCITFR = Link.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS) 'IT Link Nominal Frequency [GHz]
                    RLCITRSFR = Link.ReceivedFrequency.ToString("##0.000000 GHz", culture_enUS) 'IT Link Received Frequency [GHz]

                    InfoLabel.Text = "Victim Link  -  Range | Range Rate" & vbCrLf
                    InfoValue.Text = RLCVTRR5 & "  |  " & RLCVTDRR5 & vbCrLf
                    InfoLabel.Text = InfoLabel.Text & "Victim Frequency  -  Nominal | Received" & vbCrLf & "Victim Link Doppler | Doppler Rate" & vbCrLf
                    InfoValue.Text = InfoValue.Text & RLCVTIRF5 & "  |  " & RLCITRSFR5 & vbCrLf & RLCITDSFR5 & "  |  " & RLCITDRR5 & vbCrLf
                    InfoLabel.Text = InfoLabel.Text & "IT Frequency  -  Nominal | Received" & vbCrLf & vbCrLf
                    InfoValue.Text = InfoValue.Text & RLCITFR & "  |  " & RLCITRSFR & vbCrLf & vbCrLf

                    RLCECVRTX5 = (LinkVTVR.AngleECRXTX * 57.29577951308232).ToString(LCNAngle, culture_enUS) 'Angle EC-VR-VT [deg]
                    RLCECTXVR5 = (LinkVTVR.AngleECTXRX * 57.29577951308232).ToString(LCNAngle, culture_enUS) 'Angle EC-VT-VR [deg]

                    InfoLabel.Text = InfoLabel.Text & "Angle  EC-VT-VR | EC-VR-VT" & vbCrLf
                    InfoValue.Text = InfoValue.Text & RLCECTXVR5 & "  |  " & RLCECVRTX5 & vbCrLf

                    If LinkVTVR.Receiver.PlayerType = "ES" Then
                        LCNRLCELV5 = LinkVTVR.TXElevationRX.ToString(LCNAngle, culture_enUS) 'Victim Transmitter Elevation Angle [deg]
                        InfoLabel.Text = InfoLabel.Text & "Victim Transmitter Elevation Angle" & vbCrLf
                        InfoValue.Text = InfoValue.Text & LCNRLCELV5 & vbCrLf
                    End If

                    If LinkVTVR.Receiver.PlayerType = "FSS" Or LinkVTVR.Receiver.PlayerType = "RADAR" Then
                        InfoLabel.Text = InfoLabel.Text & "Elevation Angle" & vbCrLf
                        RLCELV5 = Link.TXElevationRX.ToString(LCNAngle, culture_enUS) 'Elevation Angle [deg]
                        InfoValue.Text = InfoValue.Text & RLCELV5 & vbCrLf
                    End If

                    ' Two empty caption lines match the two line breaks placed before the pointer
                    ' text in the value label.
                    InfoLabel.Text = InfoLabel.Text & vbCrLf & vbCrLf
                    InfoValue.Text = InfoValue.Text & vbCrLf & vbCrLf & "FOR MORE DETAILS" & vbCrLf & "OPEN STATIONS DISPLAY"

                End If

            End If
            ' This is not an Else of the IFICflag test, so both blocks can run in one call. The
            ' single-link branch appends to the label text written above when IFICflag is set, so
            ' its rows follow those rows; otherwise it starts from empty labels.
            If (SystemObj.VTVRLink.isOneWay) Then
                If Not SystemObj.ITVRLink(index).isMultipleLink Then
                    ' Under the 'Victim Receiver Central Frequency' caption, the victim link's
                    ' transmitted frequency is shown.
                    RLCVTIRF5 = LinkVTVR.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS) 'Victim Receiver Central Frequency [GHz]

                    RLCVRRXRX = Link.RangeTXRX.ToString("######0.0000 km", culture_enUS) 'Interference Link Range [Km]
                    RLCVRRR = Link.RangeRateTXRX.ToString("#######0.0000 km/s", culture_enUS) 'Interference Link Range Rate [Km/s]


                    RLCITFR = Link.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS) 'IT Link Nominal Frequency [GHz]
                    RLCITRSFR = Link.ReceivedFrequency.ToString("##0.000000 GHz", culture_enUS) 'IT Link Received Frequency [GHz]
                    RLCITDSFR = Link.Doppler.ToString("#######0.00 kHz", culture_enUS) 'IT Link Doppler [kHz]
                    RLCITDRR = Link.DopplerRate.ToString("#######0.00 kHz/s", culture_enUS) 'IT Link Doppler Rate [kHz/s]

                    If Not SystemObj.VTVRLink.Receiver.IFICflag Then
                        InfoLabel.Text = ""
                        InfoValue.Text = ""
                    End If
                    ' Rows in this section hold one value per line rather than pairs, so each
                    ' caption line maps to one value line. For example, a range of 1234.5 gives
                    ' '1234.5000 km' beside 'Interference Link Range'.
                    InfoLabel.Text = InfoLabel.Text & "Interference Link Range" & vbCrLf & "Interference Link Range Rate" & vbCrLf & vbCrLf
                    InfoValue.Text = InfoValue.Text & RLCVRRXRX & vbCrLf & RLCVRRR & vbCrLf & vbCrLf

                    InfoLabel.Text = InfoLabel.Text & "Victim Receiver Central Frequency" & vbCrLf & vbCrLf
                    InfoValue.Text = InfoValue.Text & RLCVTIRF5 & vbCrLf & vbCrLf

                    InfoLabel.Text = InfoLabel.Text & "IT Nominal Frequency" & vbCrLf & "IT Received Frequency" & vbCrLf & "IT Link Doppler" & vbCrLf & "IT Link Doppler Rate" & vbCrLf & vbCrLf
                    InfoValue.Text = InfoValue.Text & RLCITFR & vbCrLf & RLCITRSFR & vbCrLf & RLCITDSFR & vbCrLf & RLCITDRR & vbCrLf & vbCrLf

                    ' Same radian conversion as above, but these rows are captioned with the Earth
                    ' Centre - VR - IT angle first, so here the RX angle value comes first.
                    RLCVRXTXA5 = (Link.AngleECRXTX * 57.29577951308232).ToString(LCNAngle, culture_enUS) 'Angle EC-VR-IT [deg]
                    RLCTXRXA5 = (Link.AngleECTXRX * 57.29577951308232).ToString(LCNAngle, culture_enUS) 'Angle EC-IT-VR [deg]

                    InfoLabel.Text = InfoLabel.Text & "Earth Centre - VR - IT Angle" & vbCrLf & "Earth Centre - IT - VR Angle" & vbCrLf
                    InfoValue.Text = InfoValue.Text & RLCVRXTXA5 & vbCrLf & RLCTXRXA5 & vbCrLf

                    If LinkVTVR.Receiver.PlayerType = "FSS" Or LinkVTVR.Receiver.PlayerType = "RADAR" Then
                        InfoLabel.Text = InfoLabel.Text & "Elevation Angle" & vbCrLf
                        RLCELV5 = Link.TXElevationRX.ToString(LCNAngle, culture_enUS) 'Elevation Angle [deg]
                        InfoValue.Text = InfoValue.Text & RLCELV5 & vbCrLf
                    End If

                    RLCVIRCA5 = (Link.RXCrossAngle * 57.29577951308232).ToString(LCNAngle, culture_enUS) 'Angle VR-IT [deg]
                    RLCITVRA5 = (Link.TXCrossAngle * 57.29577951308232).ToString(LCNAngle, culture_enUS) 'Angle IT-VR [deg]
                    RLCITGRX5 = Link.RXGain.ToString("#0.00 dBi", culture_enUS) 'Antenna gain towards transmitter [dBi]
                    RLCITGTX5 = Link.TXGain.ToString("#0.00 dBi", culture_enUS) 'Antenna gain towards Victim [dBi]

                    InfoLabel.Text = InfoLabel.Text & vbCrLf & "VR-IT Antenna Angle | Gain" & vbCrLf & "IT-VR Antenna Angle | Gain"
                    InfoValue.Text = InfoValue.Text & vbCrLf & RLCVIRCA5 & "  |  " & RLCITGRX5 & vbCrLf & RLCITVRA5 & "  |  " & RLCITGTX5


                Else
                    RLCVTIRF5 = LinkVTVR.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS) 'Victim Receiver Central Frequency [GHz]
                    RLCITFR = Link.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS) 'IT Link Nominal Frequency [GHz]

                    ' This variant assigns instead of appending, so it replaces whatever the
                    ' victim-link section wrote in this call. Only the two frequencies and the
                    ' pointer to the stations display remain.
                    InfoLabel.Text = "Victim Receiver Central Frequency" & vbCrLf
                    InfoValue.Text = RLCVTIRF5 & vbCrLf
                    InfoLabel.Text = InfoLabel.Text & "IT Nominal Frequency" & vbCrLf & vbCrLf
                    InfoValue.Text = InfoValue.Text & RLCITFR & vbCrLf & vbCrLf & vbCrLf & "FOR MORE DETAILS" & vbCrLf & "OPEN STATIONS DISPLAY"

                End If
            End If
        Else
            ' With no event on this link, both labels are blanked to one space, and the
            ' victim-link and one-way sections are both skipped.
            InfoLabel.Text = " "
            InfoValue.Text = " "
        End If
    End Sub

    ''' <summary>
    ''' Fills the assessment pane from the system-wide interference flag and the statistics chosen
    ''' in Initialize: captions in InterferenceLabel, values in ColumnNoIo and the header in
    ''' LCINoIo. It shows No/Io figures when the victim receiver has IFICflag set and Io figures
    ''' when the victim link is one-way. When both hold, the Io block runs second, and its values
    ''' replace the No/Io values in ColumnNoIo. Without any interference event, the pane is blanked
    ''' once.
    ''' </summary>
    Public Sub UpdateInterference()

        ' Red and green color tags that mark a margin as not met or met.
        Dim LCNRLCITVAL4 As String = "<color=153,0,0>"
        Dim LCNRLCITVAL5 As String = "<color=0,153,0>"
        Dim MarginNoverI As Double
        Dim MarginIo As Double
        Dim NoverI As Double
        Dim Io As Double

        If (SystemObj.InterferenceEventFlag = True) Then

            ' Captions and the column header are written only while the caption label holds the
            ' single-space placeholder set by the blanking branch at the end. They are therefore
            ' built once after each blanking, not on every refresh; IFICflag chooses between the
            ' No/Io and the Io caption set.
            If InterferenceLabel.Text = " " Then
                If SystemObj.VTVRLink.Receiver.IFICflag = True Then
                    InterferenceLabel.Text = "Objective Criterion [dB]" & vbCrLf & "Obtained Current Level [dB]" & vbCrLf & "Obtained Current Margin [dB]" & vbCrLf & vbCrLf & "Maximum Criterion Excess [dB]" & vbCrLf & "Objective Criterion not met" & vbCrLf & "Number of Failure Events"
                    LCINoIo.Text = "       No/Io"
                Else
                    InterferenceLabel.Text = "Io - Objective Criterion [dBW/kHz]" & vbCrLf & "Obtained Current Levels [dBW/kHz]" & vbCrLf & "Obtained Current Margin [dB]" & vbCrLf & vbCrLf & "Maximum Criterion Excess [dB]" & vbCrLf & "Objective Criterion not met" & vbCrLf & "Number of Failure Events"
                    LCINoIo.Text = "        Io"
                End If

            End If

            ' The current level and margin come from interferer 0 for single-link statistics and
            ' from the aggregated metrics otherwise. The index shown in the other panes plays no
            ' part here.
            If ResultsStatisticsObj.isAggregated = False Then
                NoverI = SystemObj.ITVRLink(0).NoverI
            End If
            If ResultsStatisticsObj.isAggregated = True Then
                NoverI = SystemObj.AggregatedMetrics.NoverI
            End If

            If ResultsStatisticsObj.isAggregated = False Then
                MarginNoverI = SystemObj.ITVRLink(0).MarginNoverI
            End If
            If ResultsStatisticsObj.isAggregated = True Then
                MarginNoverI = SystemObj.AggregatedMetrics.MarginNoverI
            End If

            If SystemObj.VTVRLink.Receiver.IFICflag = True Then
                ' The maximum criterion excess is the negated smallest margin: a MarginMin(0) of
                ' -2.5 gives '2.50    '. The trailing spaces in these formats set the values off
                ' from the right edge of the column.
                Dim RLCVICR8 As String = (-ResultsStatisticsObj.MarginMin(0)).ToString("###0.00    ", culture_enUS) 'Interference Margin Degradation [dB]
                Dim RLCVCR8 As String = SystemObj.NoverICrit.ToString("#####0.00    ", culture_enUS) 'Interference Criterion [dB]
                ' The % in the format multiplies by 100. Twenty-five events with a VTVRContact of
                ' 2000 give 0.0125, shown as '1.2500% '. VB's / divides in floating point, so
                ' integer counts are not truncated.
                Dim RLCITPC8 As String = (ResultsStatisticsObj.TotalEvents(0) / ResultsStatisticsObj.VTVRContact).ToString("###0.0000% ", culture_enUS) 'Percentage of link with interference
                Dim RLCTITPC8 As String = ResultsStatisticsObj.NumberOfBurst(0).ToString("######0      ", culture_enUS) 'Number of Interfernce step
                Dim RLCITGRX8 As String = NoverI.ToString("###0.00    ", culture_enUS)
                Dim RLCITGTX8 As String

                ' A margin above zero is wrapped in the green tag, and a margin of zero or below
                ' in the red tag. For example, 1.5 gives '<color=0,153,0>1.50    </color>'.
                If (MarginNoverI > 0) Then
                    RLCITGTX8 = LCNRLCITVAL5 & MarginNoverI.ToString("###0.00    ", culture_enUS) & "</color>"
                Else
                    RLCITGTX8 = LCNRLCITVAL4 & MarginNoverI.ToString("###0.00    ", culture_enUS) & "</color>"
                End If


                ' Seven value lines, including the empty one, match the seven caption lines of the
                ' No/Io caption set.
                ColumnNoIo.Text = RLCVCR8 & vbCrLf & RLCITGRX8 & vbCrLf & RLCITGTX8 & vbCrLf & vbCrLf & RLCVICR8 & vbCrLf & RLCITPC8 & vbCrLf & RLCTITPC8

            End If

            ' The Io branch has the same layout and statistics rows, measured against IoCrit and
            ' the Io level. It does not depend on IFICflag, so it also runs, and writes last, when
            ' both flags are set.
            If SystemObj.VTVRLink.isOneWay Then

                If ResultsStatisticsObj.isAggregated = False Then
                    Io = SystemObj.ITVRLink(0).Io
                End If
                If ResultsStatisticsObj.isAggregated = True Then
                    Io = SystemObj.AggregatedMetrics.Io
                End If

                If ResultsStatisticsObj.isAggregated = False Then
                    MarginIo = SystemObj.ITVRLink(0).MarginIo
                End If
                If ResultsStatisticsObj.isAggregated = True Then
                    MarginIo = SystemObj.AggregatedMetrics.MarginIo
                End If


                Dim RLCVICR8 As String = (-ResultsStatisticsObj.MarginMin(0)).ToString("###0.00    ", culture_enUS) 'Interference Margin Degradation [dB]
                Dim RLCVCR8 As String = SystemObj.IoCrit.ToString("#####0.00    ", culture_enUS) 'Interference Criterion [dBW/kHz]
                Dim RLCITPC8 As String = (ResultsStatisticsObj.TotalEvents(0) / ResultsStatisticsObj.VTVRContact).ToString("###0.0000% ", culture_enUS) 'Percentage of link with interference
                Dim RLCTITPC8 As String = ResultsStatisticsObj.NumberOfBurst(0).ToString("######0      ", culture_enUS) 'Number of Interfernce step
                Dim RLCITGRX8 As String = Io.ToString("###0.00    ", culture_enUS)
                Dim RLCITGTX8 As String


                If (MarginIo > 0) Then
                    RLCITGTX8 = LCNRLCITVAL5 & MarginIo.ToString("###0.00    ", culture_enUS) & "</color>"
                Else
                    RLCITGTX8 = LCNRLCITVAL4 & MarginIo.ToString("###0.00    ", culture_enUS) & "</color>"
                End If
                ColumnNoIo.Text = RLCVCR8 & vbCrLf & RLCITGRX8 & vbCrLf & RLCITGTX8 & vbCrLf & vbCrLf & RLCVICR8 & vbCrLf & RLCITPC8 & vbCrLf & RLCTITPC8
            End If
        Else
            ' The pane is blanked only when it is not blank already. The single space written here
            ' is what lets the caption block above rebuild the captions later.
            If InterferenceLabel.Text <> " " Then
                InterferenceLabel.Text = " "
                ColumnNoIo.Text = " "
                LCINoIo.Text = " "
            End If

        End If
    End Sub

    ''' <summary>
    ''' Builds a plain-text report of all stations and interferers in outFile and loads it into the
    ''' rich-edit document of RTFObj. The sections follow in order: geometry, per-interferer link
    ''' budgets, victim and interferer link info, and the interference assessment. Every field is
    ''' padded to a fixed width, which lines up only because the document font is set to Courier New
    ''' at the end.
    ''' </summary>
    Public Sub CreateDoc(ByRef RTFObj As RTFManager)
        Dim LNRLINCA43 As String = "###0.00 deg"

        outFile.Clear()

        'vr ecef
        Dim IDEC43 As String = SystemObj.VTVRLink.Receiver.PlayerID.ToString
        ' The geometry values carry no unit text; units are in the header row instead. The victim
        ' receiver row comes first, and the victim transmitter row (IFICflag only) follows it, the
        ' reverse of the on-screen order.
        Dim VTX43 As String = SystemObj.VTVRLink.Receiver.Position(0).ToString("######0.00", culture_enUS)
        Dim VTY43 As String = SystemObj.VTVRLink.Receiver.Position(1).ToString("######0.00", culture_enUS)
        Dim VTZ43 As String = SystemObj.VTVRLink.Receiver.Position(2).ToString("######0.00", culture_enUS)
        Dim VTLong43 As String = SystemObj.VTVRLink.Receiver.Longitude.ToString("###0.00", culture_enUS)
        Dim VTLat43 As String = SystemObj.VTVRLink.Receiver.Latitude.ToString("###0.00", culture_enUS)
        Dim VTAlt43 As String = SystemObj.VTVRLink.Receiver.Altitude.ToString("######0.00", culture_enUS)


        ' The header matches the widths used below: 15 for the ID, 10 for X, Y, Z and altitude,
        ' and 7 for longitude and latitude, with one space between fields.
        outFile.Add("-------------------------------- GEOMETRY --------------------------------")
        outFile.Add("                    X [km]     Y [km]     Z [km] Lon [°] Lat [°]   Alt [km]")

        ' PadRight and PadLeft widen fields but never truncate them, so a value longer than its
        ' width pushes the rest of that row to the right.
        outFile.Add(IDEC43.PadRight(15) & " " & VTX43.PadLeft(10) & " " & VTY43.PadLeft(10) & " " & VTZ43.PadLeft(10) & " " & VTLong43.PadLeft(7) & " " & VTLat43.PadLeft(7) & " " & VTAlt43.PadLeft(10))

        'vt ecef
        If SystemObj.VTVRLink.Receiver.IFICflag = True Then
            IDEC43 = SystemObj.VTVRLink.Transmitter.PlayerID.ToString
            VTX43 = SystemObj.VTVRLink.Transmitter.Position(0).ToString("######0.00", culture_enUS)
            VTY43 = SystemObj.VTVRLink.Transmitter.Position(1).ToString("######0.00", culture_enUS)
            VTZ43 = SystemObj.VTVRLink.Transmitter.Position(2).ToString("######0.00", culture_enUS)
            VTLong43 = SystemObj.VTVRLink.Transmitter.Longitude.ToString("###0.00", culture_enUS)
            VTLat43 = SystemObj.VTVRLink.Transmitter.Latitude.ToString("###0.00", culture_enUS)
            VTAlt43 = SystemObj.VTVRLink.Transmitter.Altitude.ToString("######0.00", culture_enUS)


            outFile.Add(IDEC43.PadRight(15) & " " & VTX43.PadLeft(10) & " " & VTY43.PadLeft(10) & " " & VTZ43.PadLeft(10) & " " & VTLong43.PadLeft(7) & " " & VTLat43.PadLeft(7) & " " & VTAlt43.PadLeft(10))

        End If

        outFile.Add("")

        'it ecef
        For index As Integer = 0 To SystemObj.ITIRLink.Count - 1
            IDEC43 = SystemObj.ITIRLink(index).Transmitter.PlayerID
            VTX43 = SystemObj.ITIRLink(index).Transmitter.Position(0).ToString("######0.00", culture_enUS)
            VTY43 = SystemObj.ITIRLink(index).Transmitter.Position(1).ToString("######0.00", culture_enUS)
            VTZ43 = SystemObj.ITIRLink(index).Transmitter.Position(2).ToString("######0.00", culture_enUS)
            VTLong43 = SystemObj.ITIRLink(index).Transmitter.Longitude.ToString("###0.00", culture_enUS)
            VTLat43 = SystemObj.ITIRLink(index).Transmitter.Latitude.ToString("###0.00", culture_enUS)
            VTAlt43 = SystemObj.ITIRLink(index).Transmitter.Altitude.ToString("######0.00", culture_enUS)


            outFile.Add(IDEC43.PadRight(15) & " " & VTX43.PadLeft(10) & " " & VTY43.PadLeft(10) & " " & VTZ43.PadLeft(10) & " " & VTLong43.PadLeft(7) & " " & VTLat43.PadLeft(7) & " " & VTAlt43.PadLeft(10))

            If SystemObj.ITIRLink(index).isOneWay = False Then
                ' Only the interferer receiver ID is trimmed before padding.
                IDEC43 = SystemObj.ITIRLink(index).Receiver.PlayerID.Trim
                VTX43 = SystemObj.ITIRLink(index).Receiver.Position(0).ToString("######0.00", culture_enUS)
                VTY43 = SystemObj.ITIRLink(index).Receiver.Position(1).ToString("######0.00", culture_enUS)
                VTZ43 = SystemObj.ITIRLink(index).Receiver.Position(2).ToString("######0.00", culture_enUS)
                VTLong43 = SystemObj.ITIRLink(index).Receiver.Longitude.ToString("###0.00", culture_enUS)
                VTLat43 = SystemObj.ITIRLink(index).Receiver.Latitude.ToString("###0.00", culture_enUS)
                VTAlt43 = SystemObj.ITIRLink(index).Receiver.Altitude.ToString("######0.00", culture_enUS)


                outFile.Add(IDEC43.PadRight(15) & " " & VTX43.PadLeft(10) & " " & VTY43.PadLeft(10) & " " & VTZ43.PadLeft(10) & " " & VTLong43.PadLeft(7) & " " & VTLat43.PadLeft(7) & " " & VTAlt43.PadLeft(10))
            End If
        Next

        outFile.Add("")

        Dim LinkVTVR As LinkCls = SystemObj.VTVRLink
        Dim Link As LinkCls

        Dim LCNR39TBI As String = " "
        Dim LCNT39TXPL As String = " "
        Dim LCNT439TXPL As String = " "
        Dim LCNT439GTX As String = " "
        Dim LCNT439LS As String = " "
        Dim LCNT439GRX As String = " "
        Dim LCNT439DEG As String = " "
        Dim LCNT439PL As String = " "
        Dim LCNT439FI As String = " "
        Dim LCNT439DPR As String = " "
        Dim LCNT439NRF As String = ""
        Dim LCNT439IC As String = ""
        Dim LCNT439RH As String = ""

        If SystemObj.InterferenceEventFlag Then

            ' One budget block is written per interferer with an event. Single links get the full
            ' budget and multiple links only the density line. The two If tests are exclusive on
            ' isMultipleLink, so each interferer gets at most one block.
            For index As Integer = 0 To SystemObj.ITVRLink.Count - 1
                Link = SystemObj.ITVRLink(index)
                If SystemObj.ITVRLink(index).InterferenceEventFlag And Not SystemObj.ITVRLink(index).isMultipleLink Then

                    LCNT439TXPL = Link.Transmitter.TXPower.ToString("####0.00", culture_enUS).PadLeft(8)
                    LCNT439GTX = Link.TXGain.ToString("####0.00", culture_enUS).PadLeft(8)
                    ' Unlike the screen, feeder loss and receiver degradation here are read from
                    ' the victim link's receiver (LinkVTVR), not from the interferer link's
                    ' receiver.
                    LCNT439PL = LinkVTVR.Receiver.FeederLoss.ToString("####0.00", culture_enUS).PadLeft(8)
                    LCNT439DEG = LinkVTVR.Receiver.TechDegDataLoop.ToString("####0.00", culture_enUS).PadLeft(8)
                    LCNT439LS = Link.SpaceLoss.ToString("####0.00", culture_enUS).PadLeft(8)
                    LCNT439GRX = Link.RXGain.ToString("####0.00", culture_enUS).PadLeft(8)
                    ' '####0.00' followed by PadLeft(8) right-aligns each value in an
                    ' eight-character field after its caption, so -3.0103 becomes '   -3.01'.
                    LCNT439DPR = (Link.Transmitter.EnvAttenuation + Link.Transmitter.PolarisationLoss).ToString("####0.00", culture_enUS).PadLeft(8)
                    LCNT439IC = (10 * System.Math.Log10(Link.DataLoopIntFraction)).ToString("####0.00", culture_enUS).PadLeft(8)
                    LCNT439NRF = Link.DataLoopIdB.ToString("####0.00", culture_enUS).PadLeft(8)
                    LCNT439RH = Link.Io.ToString("####0.00", culture_enUS).PadLeft(8)


                    outFile.Add(" -----------------------------  LINK BUDGET ------------------------------")
                    ' Interferers are numbered from 1 in the report, so ITVRLink(0) appears as
                    ' INTERFERER N.1.
                    outFile.Add(" INTERFERER N." & (index + 1).ToString)
                    outFile.Add("")
                    outFile.Add("Interferer transmitter power      [dBW] " & LCNT439TXPL)
                    outFile.Add("Antenna gain towards Victim       [dBi] " & LCNT439GTX)
                    outFile.Add("Space loss towards victim          [dB] " & LCNT439LS)
                    outFile.Add("Antenna gain towards transmitter  [dBi] " & LCNT439GRX)
                    outFile.Add("Victim rx feeder loss              [dB] " & LCNT439PL)
                    outFile.Add("Degradation in victim receiver     [dB] " & LCNT439DEG)
                    outFile.Add("Polar. and propag. losses          [dB] " & LCNT439DPR)
                    outFile.Add("Fractional interference            [dB] " & LCNT439IC)
                    outFile.Add("Received power levels             [dBW] " & LCNT439NRF)
                    outFile.Add("Received Interference density [dBW/kHz] " & LCNT439RH)

                    If SystemObj.VTVRLink.Receiver.IFICflag Then
                        ' The noise line reuses LCNT439DPR after its loss value has already been
                        ' written to the report. Its unit sits in the value rather than in the
                        ' caption.
                        LCNT439DPR = LinkVTVR.Receiver.DataNoiseLevel.ToString("##0.000 dBW", culture_enUS) 'Receiver Noise Power [dBw]
                        outFile.Add("Receiver Noise Power          [dBW] " & LCNT439DPR)
                    End If

                End If

                ' Multiple-link interferers get a short block with only the density, mirroring the
                ' on-screen layout.
                If SystemObj.ITVRLink(index).InterferenceEventFlag And SystemObj.ITVRLink(index).isMultipleLink Then

                    outFile.Add(" -----------------------------  LINK BUDGET ------------------------------")
                    outFile.Add(" INTERFERER N." & (index + 1).ToString)
                    outFile.Add("")
                    LCNT439RH = Link.Io.ToString("####0.00", culture_enUS).PadLeft(8)
                    outFile.Add("Received Interference density [dBW/kHz] " & LCNT439RH)

                End If

            Next
        End If

        outFile.Add("")

        ' Victim link info is written only when the victim link has LinkTransmission set and its
        ' receiver has IFICflag set. The interferer link info inside it also needs the system
        ' interference flag.
        If LinkVTVR.LinkTransmission And LinkVTVR.Receiver.IFICflag Then

            outFile.Add(" --------------------------- VICTIM LINK INFO ----------------------------")
            outFile.Add("Range:                " & LinkVTVR.RangeTXRX.ToString("######0.0000 km", culture_enUS).PadLeft(15))
            outFile.Add("Range Rate:           " & LinkVTVR.RangeRateTXRX.ToString("#######0.0000 km/s", culture_enUS).PadLeft(15))
            outFile.Add("Transmitter Frequency:" & LinkVTVR.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS).PadLeft(15))
            outFile.Add("Received Frequency:   " & LinkVTVR.ReceivedFrequency.ToString("##0.000000 GHz", culture_enUS).PadLeft(15))
            outFile.Add("Doppler:              " & LinkVTVR.Doppler.ToString("#######0.00 kHz", culture_enUS).PadLeft(15))
            outFile.Add("Doppler Rate:         " & LinkVTVR.DopplerRate.ToString("#######0.00 kHz/s", culture_enUS).PadLeft(15))

            ' The Earth-centre and cross angles of the victim link are reported only for a two-way
            ' victim link, converted from radians with 180/π. The two elevation lines depend on
            ' which end is an 'ES' station, and both can appear.
            If Not LinkVTVR.isOneWay Then outFile.Add("EC-VR-VT Angle:       " & (LinkVTVR.AngleECRXTX * 57.29577951308232).ToString(LNRLINCA43, culture_enUS).PadLeft(15))
            If Not LinkVTVR.isOneWay Then outFile.Add("EC-VT-VR Angle:       " & (LinkVTVR.AngleECTXRX * 57.29577951308232).ToString(LNRLINCA43, culture_enUS).PadLeft(15))
            If LinkVTVR.Receiver.PlayerType = "ES" Then outFile.Add("Elevation   :         " & LinkVTVR.TXElevationRX.ToString(LNRLINCA43, culture_enUS).PadLeft(15))
            If LinkVTVR.Transmitter.PlayerType = "ES" Then outFile.Add("Elevation   :         " & LinkVTVR.RXElevationTX.ToString(LNRLINCA43, culture_enUS).PadLeft(15))
            If Not LinkVTVR.isOneWay Then outFile.Add("VRVT cross angle:     " & (LinkVTVR.RXCrossAngle * 57.29577951308232).ToString(LNRLINCA43, culture_enUS).PadLeft(15))
            If Not LinkVTVR.isOneWay Then outFile.Add("VTVR cross angle:     " & (LinkVTVR.TXCrossAngle * 57.29577951308232).ToString(LNRLINCA43, culture_enUS).PadLeft(15))
            outFile.Add("")

            If SystemObj.InterferenceEventFlag Then
                For index As Integer = 0 To SystemObj.ITVRLink.Count - 1
                    Link = SystemObj.ITVRLink(index)
                    If Link.InterferenceEventFlag And Not Link.isMultipleLink Then


                        outFile.Add(" ------------------------- INTERFERENCE LINK INFO ----------------------")
                        outFile.Add("INTERF N." & (index + 1).ToString)
                        outFile.Add("")
                        outFile.Add("Range:                " & Link.RangeTXRX.ToString("######0.0000 km", culture_enUS).PadLeft(15))
                        outFile.Add("Range Rate:           " & Link.RangeRateTXRX.ToString("#######0.0000 km/s", culture_enUS).PadLeft(15))
                        outFile.Add("Transmitter Frequency:" & Link.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS).PadLeft(15))
                        outFile.Add("Received Frequency:   " & Link.ReceivedFrequency.ToString("##0.000000 GHz", culture_enUS).PadLeft(15))
                        outFile.Add("Doppler:              " & Link.Doppler.ToString("#######0.00 kHz", culture_enUS).PadLeft(15))
                        outFile.Add("Doppler Rate:         " & Link.DopplerRate.ToString("#######0.00 kHz/s", culture_enUS).PadLeft(15))

                        outFile.Add("EC-VR-IT Angle:       " & (Link.AngleECRXTX * 57.29577951308232).ToString(LNRLINCA43, culture_enUS).PadLeft(15))
                        outFile.Add("EC-IT-VR Angle:       " & (Link.AngleECTXRX * 57.29577951308232).ToString(LNRLINCA43, culture_enUS).PadLeft(15))

                        ' As on screen, the interferer elevation row appears only for 'RADAR' or
                        ' 'FSS' victim receivers.
                        If LinkVTVR.Receiver.PlayerType = "RADAR" Or LinkVTVR.Receiver.PlayerType = "FSS" Then outFile.Add("Elevation   :         " & Link.TXElevationRX.ToString(LNRLINCA43, culture_enUS).PadLeft(15))

                        outFile.Add("VRIT cross angle:     " & (Link.RXCrossAngle * 57.29577951308232).ToString(LNRLINCA43, culture_enUS).PadLeft(15))
                        outFile.Add("ITVR cross angle:     " & (Link.TXCrossAngle * 57.29577951308232).ToString(LNRLINCA43, culture_enUS).PadLeft(15))
                        outFile.Add("")
                    End If
                Next
            End If
        End If

        ' Interferer link info for receivers without IFICflag. This block and the one above are
        ' exclusive on IFICflag, so an interferer's info appears at most once. This variant adds
        ' the victim's central frequency and pads its captions to 27 characters instead of 22.
        If SystemObj.InterferenceEventFlag And Not LinkVTVR.Receiver.IFICflag Then

            For index As Integer = 0 To SystemObj.ITVRLink.Count - 1
                Link = SystemObj.ITVRLink(index)
                If Link.InterferenceEventFlag And Not Link.isMultipleLink Then
                    outFile.Add(" ------------------------- INTERFERENCE LINK INFO ------------------------")
                    outFile.Add("INTERF N." & (index + 1).ToString)
                    outFile.Add("")
                    outFile.Add("Range:                     " & Link.RangeTXRX.ToString("######0.0000 km", culture_enUS).PadLeft(15))
                    outFile.Add("Range Rate:                " & Link.RangeRateTXRX.ToString("#######0.0000 km/s", culture_enUS).PadLeft(15))
                    outFile.Add("Transmitter Frequency:     " & Link.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS).PadLeft(15))
                    outFile.Add("Received Frequency:        " & Link.ReceivedFrequency.ToString("##0.000000 GHz", culture_enUS).PadLeft(15))
                    outFile.Add("Receiver central frequency:" & LinkVTVR.TransmittedFrequency.ToString("##0.000000 GHz", culture_enUS).PadLeft(15))
                    outFile.Add("Doppler:                   " & Link.Doppler.ToString("#######0.00 kHz", culture_enUS).PadLeft(15))
                    outFile.Add("Doppler Rate:              " & Link.DopplerRate.ToString("#######0.00 kHz/s", culture_enUS).PadLeft(15))

                    outFile.Add("EC-VR-IT Angle:            " & (Link.AngleECRXTX * 57.29577951308232).ToString(LNRLINCA43, culture_enUS).PadLeft(15))
                    outFile.Add("EC-IT-VR Angle:            " & (Link.AngleECTXRX * 57.29577951308232).ToString(LNRLINCA43, culture_enUS).PadLeft(15))

                    If LinkVTVR.Receiver.PlayerType = "RADAR" Or LinkVTVR.Receiver.PlayerType = "FSS" Then outFile.Add("Elevation   :         " & Link.TXElevationRX.ToString(LNRLINCA43, culture_enUS).PadLeft(15))

                    outFile.Add("VRIT cross angle:          " & (Link.RXCrossAngle * 57.29577951308232).ToString(LNRLINCA43, culture_enUS).PadLeft(15))
                    outFile.Add("ITVR cross angle:          " & (Link.TXCrossAngle * 57.29577951308232).ToString(LNRLINCA43, culture_enUS).PadLeft(15))
                    outFile.Add("")
                End If

            Next
        End If

        Dim RLCITRSFR5 As String = "   N/A    "
        Dim RLCITDSFR5 As String = "   N/A    "
        Dim RLCITDRR5 As String = "   N/A    "
        Dim LCNRLCELV5 As String = "   N/A    "
        Dim LCNT439NA41012 As String = "   N/A    "
        Dim LCNT439NA410 As String = "   N/A    "

        'Assign Values And Display Values
        If LinkVTVR.Receiver.IFICflag Then
            Dim MarginNoverI As Double
            Dim NoverI As Double

            If ResultsStatisticsObj.isAggregated = False Then
                NoverI = SystemObj.ITVRLink(0).NoverI
            End If
            If ResultsStatisticsObj.isAggregated = True Then
                NoverI = SystemObj.AggregatedMetrics.NoverI
            End If


            If ResultsStatisticsObj.isAggregated = False Then
                MarginNoverI = SystemObj.ITVRLink(0).MarginNoverI
            End If
            If ResultsStatisticsObj.isAggregated = True Then
                MarginNoverI = SystemObj.AggregatedMetrics.MarginNoverI
            End If

            LCNT439NA410 = (-ResultsStatisticsObj.MarginMin(0)).ToString("###0.00 dB", culture_enUS)
            LCNT439NA41012 = SystemObj.NoverICrit.ToString("###0.00 dB", culture_enUS)
            ' Same ratio as on screen, but the format has ' %', so 0.0125 gives '1.2500 %'.
            RLCITRSFR5 = (ResultsStatisticsObj.TotalEvents(0) / ResultsStatisticsObj.VTVRContact).ToString("###0.0000 %", culture_enUS)
            RLCITDSFR5 = ResultsStatisticsObj.NumberOfBurst(0).ToString("######0 ", culture_enUS)
            RLCITDRR5 = NoverI.ToString("###0.00 dB", culture_enUS)

            If (MarginNoverI > 0) Then
                LCNRLCELV5 = MarginNoverI.ToString("###0.00 dB", culture_enUS)
            Else
                LCNRLCELV5 = MarginNoverI.ToString("###0.00 dB", culture_enUS)
            End If

            outFile.Add(" -------------------- INTERFERENCE ASSESSMENT -----------------------")
            outFile.Add("                                No/Io ")
            outFile.Add("Objective Criterion         " & LCNT439NA41012.PadLeft(12))
            ' The current level and margin lines appear only when there was an interference event;
            ' the criterion, excess, failure share and count lines are always written. Each value
            ' is right-aligned in twelve characters after a 28-character caption.
            If SystemObj.InterferenceEventFlag Then outFile.Add("Obtained Current Levels     " & RLCITDRR5.PadLeft(12))
            If SystemObj.InterferenceEventFlag Then outFile.Add("Obtained Current Margin     " & LCNRLCELV5.PadLeft(12))
            outFile.Add("")
            outFile.Add("Maximum Criterion Excess    " & LCNT439NA410.PadLeft(12))
            outFile.Add("Objective criterion not met " & RLCITRSFR5.PadLeft(12))
            outFile.Add("Number of Failure Events    " & RLCITDSFR5.PadLeft(12))
        Else

            Dim MarginIo As Double
            Dim Io As Double

            If ResultsStatisticsObj.isAggregated = False Then
                Io = SystemObj.ITVRLink(0).Io
            End If
            If ResultsStatisticsObj.isAggregated = True Then
                Io = SystemObj.AggregatedMetrics.Io
            End If

            If ResultsStatisticsObj.isAggregated = False Then
                MarginIo = SystemObj.ITVRLink(0).MarginIo
            End If
            If ResultsStatisticsObj.isAggregated = True Then
                MarginIo = SystemObj.AggregatedMetrics.MarginIo
            End If

            LCNT439NA410 = (-ResultsStatisticsObj.MarginMin(0)).ToString("###0.00 dB", culture_enUS)
            ' The Io criterion and level carry the dBW/kHz unit, while the excess and margin stay
            ' in dB.
            LCNT439NA41012 = SystemObj.IoCrit.ToString("###0.00 dBW/kHz", culture_enUS)
            RLCITRSFR5 = (ResultsStatisticsObj.TotalEvents(0) / ResultsStatisticsObj.VTVRContact).ToString("###0.0000 %", culture_enUS)
            RLCITDSFR5 = ResultsStatisticsObj.NumberOfBurst(0).ToString("######0 ", culture_enUS)
            RLCITDRR5 = Io.ToString("###0.00 dBW/kHz", culture_enUS)

            If (MarginIo > 0) Then
                LCNRLCELV5 = MarginIo.ToString("###0.00 dB", culture_enUS)
            Else
                LCNRLCELV5 = MarginIo.ToString("###0.00 dB", culture_enUS)
            End If

            outFile.Add(" ------------------------ INTERFERENCE ASSESSMENT ------------------------")
            outFile.Add("                                Io ")
            outFile.Add("Objective Criterion         " & LCNT439NA41012.PadLeft(12))
            If SystemObj.InterferenceEventFlag Then outFile.Add("Obtained Current Levels     " & RLCITDRR5.PadLeft(12))
            If SystemObj.InterferenceEventFlag Then outFile.Add("Obtained Current Margin     " & LCNRLCELV5.PadLeft(12))
            outFile.Add("")
            outFile.Add("Maximum Criterion Excess    " & LCNT439NA410.PadLeft(12))
            outFile.Add("Objective criterion not met " & RLCITRSFR5.PadLeft(12))
            outFile.Add("Number of Failure Events    " & RLCITDSFR5.PadLeft(12))
        End If

        ' BeginUpdate and EndUpdate bracket the changes so the document is rebuilt in one batch.
        ' The old text is cleared before the font defaults are set and the lines are appended.
        RTFObj.RichEditControl1.Document.BeginUpdate()

        RTFObj.RichEditControl1.Document.Text = ""
        ' A monospaced font is needed for the padded columns to line up.
        RTFObj.RichEditControl1.Document.DefaultCharacterProperties.FontName = "Courier New"
        RTFObj.RichEditControl1.Document.DefaultCharacterProperties.FontSize = 8


        For x As Integer = 0 To outFile.Count - 1
            ' Each buffered line is appended with a CRLF, so the document ends with a line break
            ' after the last assessment line.
            RTFObj.RichEditControl1.Document.AppendText(outFile(x) & vbCrLf)
        Next


        RTFObj.RichEditControl1.Document.EndUpdate()

    End Sub

End Class
