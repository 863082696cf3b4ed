' Builds the text of the form's left-hand and central panels from the links held in SystemObj: the
' victim and interferer station positions, the victim and interferer link budgets, and the range,
' frequency and angle figures. Each update method formats numbers with fixed patterns through
' culture_enUS and joins them with vbNewLine, so that row n of every value column sits beside row
' n of its caption label. UpdatePosition reads SystemObj.ITIRLink(index), while UpdateLinkBudget
' and UpdateInfo read SystemObj.ITVRLink(index), so the caller's index must be valid in both
' collections. A single space is the shared "empty" value: SetBlank writes it everywhere, and the
' budget method tests for it to decide when captions must be written or cleared.
Partial Public Class LinkDisplayForm
    Inherits DevExpress.XtraEditors.XtraForm

    'in questa parte gestisco tutto quello che deve apparire a sinistra, ovvero posizioni VR-VT-IT-IR, budgets e interference
    'ho creato degli utput di testo che uso di volta in volta per definire poi il contenuto di ciascun riquadro
    'sostaziamente definisco una stringa di testo che contiene tutte le informazioni unendo i vari outputs di testo in un'unica stringa 
    Private Sub UpdatePosition(ByVal index As Integer)
        ' In these custom formats the "#" digits are optional and "0.00" forces two decimals; the
        ' leading space and the " km" and " °" suffixes are copied literally, so 1234.5 becomes "
        ' 1234.50 km" and 7 becomes " 7.00 km".
        Dim unit As String = " ######0.00 km"
        Dim degUnit As String = " ###0.00 °"
        Dim InfoLabel As String = ""
        Dim IDText, XText, YText, ZText, LongitudeText, LatitudeText, AltitudeText As String
        ' The victim receiver's ID goes into the second row, after the transmitter, so it lines up
        ' with the second caption written into InfoLabel below.
        Dim IDPlayers = SystemObj.VTVRLink.Receiver.PlayerID
        ' Position is indexed 0, 1, 2 for the X, Y and Z columns, and every row of every column
        ' uses the same format so that the columns stay comparable row by row.
        Dim VRXPos = SystemObj.VTVRLink.Receiver.Position(0).ToString(unit, culture_enUS)
        Dim VRYPos = SystemObj.VTVRLink.Receiver.Position(1).ToString(unit, culture_enUS)
        Dim VRZPos = SystemObj.VTVRLink.Receiver.Position(2).ToString(unit, culture_enUS)
        Dim VRLongitude = SystemObj.VTVRLink.Receiver.Longitude.ToString(degUnit, culture_enUS)
        Dim VRLatitude = SystemObj.VTVRLink.Receiver.Latitude.ToString(degUnit, culture_enUS)
        Dim VRAltitude = SystemObj.VTVRLink.Receiver.Altitude.ToString(unit, culture_enUS)
        Dim VTPlayerID = SystemObj.VTVRLink.Transmitter.PlayerID
        Dim VTXPos = SystemObj.VTVRLink.Transmitter.Position(0).ToString(unit, culture_enUS)
        Dim VTYPos = SystemObj.VTVRLink.Transmitter.Position(1).ToString(unit, culture_enUS)
        Dim VTZPos = SystemObj.VTVRLink.Transmitter.Position(2).ToString(unit, culture_enUS)
        Dim VTLongitude = SystemObj.VTVRLink.Transmitter.Longitude.ToString(degUnit, culture_enUS)
        Dim VTLatitude = SystemObj.VTVRLink.Transmitter.Latitude.ToString(degUnit, culture_enUS)
        Dim VTAltitude = SystemObj.VTVRLink.Transmitter.Altitude.ToString(unit, culture_enUS)

        'la prima parte della stringa me la porto dietro per tutti i casi possibili 
        IDText = VTPlayerID + vbNewLine + IDPlayers + vbNewLine
        InfoLabel += "VICTIM TRANSMITTER" + vbNewLine + "VICTIM RECEIVER" + vbNewLine
        XText = VTXPos + vbNewLine + VRXPos + vbNewLine
        YText = VTYPos + vbNewLine + VRYPos + vbNewLine
        ZText = VTZPos + vbNewLine + VRZPos + vbNewLine
        LongitudeText = VTLongitude + vbNewLine + VRLongitude + vbNewLine
        LatitudeText = VTLatitude + vbNewLine + VRLatitude + vbNewLine
        AltitudeText = VTAltitude + vbNewLine + VRAltitude + vbNewLine


        ' The interferer rows come from SystemObj.ITIRLink(index); an index outside that
        ' collection makes this line fail before any label is changed.
        Dim LinkIDString = "IT - " + SystemObj.ITIRLink(index).Transmitter.PlayerID
        Dim ITXPos = SystemObj.ITIRLink(index).Transmitter.Position(0).ToString(unit, culture_enUS)
        Dim ITYPos = SystemObj.ITIRLink(index).Transmitter.Position(1).ToString(unit, culture_enUS)
        Dim ITZPos = SystemObj.ITIRLink(index).Transmitter.Position(2).ToString(unit, culture_enUS)
        Dim ITLongitude = SystemObj.ITIRLink(index).Transmitter.Longitude.ToString(degUnit, culture_enUS)
        Dim ITLatitude = SystemObj.ITIRLink(index).Transmitter.Latitude.ToString(degUnit, culture_enUS)
        Dim ITAltitude = SystemObj.ITIRLink(index).Transmitter.Altitude.ToString(unit, culture_enUS)

        ' A two-way interferer link adds two rows (IT and IR), giving four rows in total; a
        ' one-way link adds only the IT row, giving three. In both cases the last row has no
        ' trailing vbNewLine.
        If Not SystemObj.ITIRLink(index).isOneWay Then
            Dim IRPlayerID As String = "IR  - " + SystemObj.ITIRLink(index).Receiver.PlayerID
            Dim IRXPos = SystemObj.ITIRLink(index).Receiver.Position(0).ToString(unit, culture_enUS)
            Dim IRYPos = SystemObj.ITIRLink(index).Receiver.Position(1).ToString(unit, culture_enUS)
            Dim IRZPos = SystemObj.ITIRLink(index).Receiver.Position(2).ToString(unit, culture_enUS)
            Dim IRLongitude = SystemObj.ITIRLink(index).Receiver.Longitude.ToString(degUnit, culture_enUS)
            Dim IRLatitude = SystemObj.ITIRLink(index).Receiver.Latitude.ToString(degUnit, culture_enUS)
            Dim IRAltitude = SystemObj.ITIRLink(index).Receiver.Altitude.ToString(unit, culture_enUS)
            ' The IT row and the IR row are joined by a single vbNewLine, so the columns end
            ' exactly on the IR row and the caption label built in parallel ends on "INTERFERER
            ' RECEIVER".
            IDText = IDText + LinkIDString + vbNewLine + IRPlayerID
            InfoLabel += "INTERFERER TRANSMITTER" + vbNewLine + "INTERFERER RECEIVER"
            XText = XText + ITXPos + vbNewLine + IRXPos
            YText = YText + ITYPos + vbNewLine + IRYPos
            ZText = ZText + ITZPos + vbNewLine + IRZPos
            LongitudeText = LongitudeText + ITLongitude + vbNewLine + IRLongitude
            LatitudeText = LatitudeText + ITLatitude + vbNewLine + IRLatitude
            AltitudeText = AltitudeText + ITAltitude + vbNewLine + IRAltitude
        Else
            ' With a one-way link only the transmitter values are appended, so each column stops
            ' after its third row.
            IDText += LinkIDString
            InfoLabel += "INTERFERER TRANSMITTER"
            XText += ITXPos
            YText += ITYPos
            ZText += ITZPos
            LongitudeText += ITLongitude
            LatitudeText += ITLatitude
            AltitudeText += ITAltitude
        End If

        ' All the columns are written only after every string is complete, so each label is
        ' replaced in one assignment per call.
        Me.ColumnID.Text = IDText
        Me.GeomLabel.Text = InfoLabel 'qua scrivo questa label distanziando tante volte rispette ai riquadri bianchi in modo da realizzare le label a fianco dei riquadri col testo presente
        Me.ColumnX.Text = XText
        Me.ColumnY.Text = YText
        Me.ColumnZ.Text = ZText
        Me.ColumnLongitude.Text = LongitudeText
        Me.ColumnLatitude.Text = LatitudeText
        Me.ColumnAltitude.Text = AltitudeText

        ' The column captions are written again on every call because SetBlank resets them to a
        ' single space; the trailing spaces are part of the text.
        Me.LCIgeometry1.Text = "X    "
        Me.LCIgeometry2.Text = "Y    "
        Me.LCIgeometry3.Text = "Z    "
        Me.LCIgeometry4.Text = "Longitude"
        Me.LCIgeometry5.Text = "Latitude"
        Me.LCIgeometry6.Text = "Altitude "
    End Sub
    ''' <summary>
    ''' Fills the budget caption column and the victim and interferer value columns from
    ''' SystemObj.VTVRLink and SystemObj.ITVRLink(index). The captions are written only when
    ''' LinkBudgetLabelV holds a single space, and they are cleared again when the victim link stops
    ''' transmitting.
    ''' </summary>
    Private Sub UpdateLinkBudget(ByVal index As Integer)
        'qua seleziono i link e inizializzo gli output di testo
        Dim VTVRLink As LinkCls = SystemObj.VTVRLink
        ' Both link budgets use this interferer link, which is the same object tested through
        ' SystemObj.ITVRLink(index) further down.
        Dim ITVRLink As LinkCls = SystemObj.ITVRLink(index)


        ' Every value starts as a single space, so a field that a branch does not fill shows as
        ' blank rather than as Nothing.
        Dim TxPowerVictim, TxPowerInterfe As String
        TxPowerVictim = " "
        TxPowerInterfe = " "
        Dim TxGainVictim, TxGainInterfe As String
        TxGainVictim = " "
        TxGainInterfe = " "
        Dim FeederLossVictim As String
        FeederLossVictim = " "
        Dim SpaceLossVictim, SpaceLossInterfe As String
        SpaceLossVictim = " "
        SpaceLossInterfe = " "
        Dim ModulationLossVictim, PolarisationLossesVictim As String
        ModulationLossVictim = " "
        PolarisationLossesVictim = " "
        Dim RxGainVictim, RxGainInterfe As String
        RxGainVictim = " "
        RxGainInterfe = " "
        Dim DegradationVictim As String
        DegradationVictim = " "
        Dim NoiseVictim As String
        NoiseVictim = " "
        Dim SNRVictim As String
        SNRVictim = " "
        Dim CIRVictim As String
        CIRVictim = " "
        Dim RxSignalVictim As String
        RxSignalVictim = " "
        Dim InterferenceLevelVictim As String
        InterferenceLevelVictim = " "
        Dim IntegFactorInterfe As String
        IntegFactorInterfe = " "
        Dim iDpolarisationLossesInterfe As String
        iDpolarisationLossesInterfe = " "
        Dim RxSignalInterfe As String
        RxSignalInterfe = " "

        Dim degUnit As String = "##0.00 °"
        ' An inline colour tag that the no-interference text closes with "</color>".
        Dim color As String = "<color=0,153,0>"
        If VTVRLink.LinkTransmission Then
            'qua seleziono le variabili su cui basare gli output di testo che voglio scrivere e li formatto in modo da avere 2 cifre decimali e la giusta unità di misura
            'la formattazione corretta è indispensabile per avere le colonnine tutte allineate
            If LinkBudgetLabelV.Text = " " Then
                Me.LCIVictimLinkBudget.Text = "Victim Link" + vbNewLine + "Carrier - Data"
                LinkBudgetLabelV.Text = "Transmitter power level:" + vbNewLine + "Antenna gain towards Victim:" + vbNewLine +
                    "Victim transmitter feeder loss:" + vbNewLine +
                    "Space loss towards victim:" + vbNewLine +
                    "Antenna gain towards transmitter:" + vbNewLine +
                    "Victim receiver feeder loss:" + vbNewLine +
                    "Degradation in victim receiver:" + vbNewLine +
                    "Polar. and propag. losses:" + vbNewLine +
                    "Modulation loss:" + vbNewLine +
                    "Fractional interference:" + vbNewLine +
                    "Received power levels" + vbNewLine +
                     "Noise power in receiver:" + vbNewLine +
                     "Signal-to-noise power ratio:" + vbNewLine +
                     "Signal-to-interference ratio:"
            End If

            TxPowerVictim = VTVRLink.Transmitter.TXPower.ToString("##0.000 dBW", culture_enUS)
            TxGainVictim = VTVRLink.TXGain.ToString("#0.00 dBi", culture_enUS)
            FeederLossVictim = VTVRLink.Transmitter.FeederLoss.ToString("##0.00 dB", culture_enUS)
            SpaceLossVictim = VTVRLink.SpaceLoss.ToString("##0.00 dB", culture_enUS)
            RxGainVictim = VTVRLink.RXGain.ToString("#0.00 dBi", culture_enUS)
            DegradationVictim = VTVRLink.Receiver.FeederLoss.ToString("##0.00 dB", culture_enUS)
            PolarisationLossesVictim = VTVRLink.Transmitter.EnvAttenuation.ToString("##0.00 dB", culture_enUS)
            ' Rows that have carrier and data values hold both on one line, separated by spaces,
            ' under the "Carrier - Data" header; in carrier-only mode the data half is replaced by
            ' "N/A". The ElseIf covers exactly the remaining case, so one of the two branches
            ' always runs.
            If Not isCarrierOnly Then
                NoiseVictim = VTVRLink.Receiver.TechDegCarrierLoop.ToString("##0.00 dB", culture_enUS) + "   " + VTVRLink.Receiver.TechDegDataLoop.ToString("##0.00 dB", culture_enUS)
                ' The carrier and data levels are negated so that they appear as positive losses;
                ' for example, a CarrierLeveldB of -3.01 is shown as "3.01 dB".
                ModulationLossVictim = (-VTVRLink.Transmitter.ModulationObj.CarrierLeveldB).ToString("##0.00 dB", culture_enUS) + "    " + (-VTVRLink.Transmitter.ModulationObj.DataLeveldB).ToString("##0.00 dB", culture_enUS)
                RxSignalVictim = VTVRLink.ReceivedCarrierPower.ToString("##0.000 dBW", culture_enUS) + "   " + VTVRLink.ReceivedDataPower.ToString("##0.000 dBW", culture_enUS)
                CIRVictim = VTVRLink.CarrierSNR.ToString("##0.00 dB", culture_enUS) + "    " + VTVRLink.DataSNR.ToString("##0.00 dB", culture_enUS)
                ' Subtracting the interferer's received level in dBW from the victim's received
                ' power in dBW gives a ratio in dB; for example, -150 dBW minus -170 dBW is shown
                ' as "20.00 dB".
                SNRVictim = (VTVRLink.ReceivedCarrierPower - ITVRLink.CarrierLoopIdB).ToString("##0.00 dB", culture_enUS) + "    " + (VTVRLink.ReceivedDataPower - ITVRLink.DataLoopIdB).ToString("##0.00 dB", culture_enUS)
                InterferenceLevelVictim = VTVRLink.Receiver.CarrierNoiseLevel.ToString("##0.000 dBW", culture_enUS) + "    " + VTVRLink.Receiver.DataNoiseLevel.ToString("##0.000 dBW", culture_enUS)
            ElseIf isCarrierOnly Then
                NoiseVictim = VTVRLink.Receiver.TechDegCarrierLoop.ToString("##0.00 dB", culture_enUS) + "      N/A   "
                ModulationLossVictim = (-VTVRLink.Transmitter.ModulationObj.CarrierLeveldB).ToString("##0.00 dB", culture_enUS) + "      N/A   "
                RxSignalVictim = VTVRLink.ReceivedCarrierPower.ToString("##0.000 dBW", culture_enUS) + "      N/A   "
                CIRVictim = VTVRLink.CarrierSNR.ToString("##0.00 dB", culture_enUS) + "      N/A    "
                SNRVictim = (VTVRLink.ReceivedCarrierPower - ITVRLink.CarrierLoopIdB).ToString("##0.00 dB", culture_enUS) + "      N/A   "
                InterferenceLevelVictim = VTVRLink.Receiver.CarrierNoiseLevel.ToString("##0.000 dBW", culture_enUS) + "       N/A   "
            End If
            ' The value rows match the captions one for one: TX power, TX gain, TX feeder loss,
            ' space loss, RX gain, receiver feeder loss, the TechDeg values, environmental
            ' attenuation and modulation loss. The double vbNewLine leaves the "Fractional
            ' interference" row empty, because that value exists only in the interferer column.
            ' After it come the received power, noise level, CarrierSNR/DataSNR and
            ' power-minus-interference rows.
            VictimLinkBudget.Text = TxPowerVictim + vbNewLine + TxGainVictim + vbNewLine +
                    FeederLossVictim + vbNewLine +
                    SpaceLossVictim + vbNewLine +
                    RxGainVictim + vbNewLine +
                    DegradationVictim + vbNewLine +
                    NoiseVictim + vbNewLine +
                    PolarisationLossesVictim + vbNewLine +
                    ModulationLossVictim + vbNewLine + vbNewLine +
                     RxSignalVictim + vbNewLine +
                     InterferenceLevelVictim + vbNewLine +
                     CIRVictim + vbNewLine +
                     SNRVictim

            ' qua comincio a gestire il caso di interferenza
            ' essendo a condizionare i budget è la check box interferenza devo starci dentro e lo faccio con questa condizione
            If SystemObj.ITVRLink(index).InterferenceEventFlag Then
                ' A single interferer gets a full column of its own; with several interferers,
                ' only the received interference level is shown, beside a pointer to the stations
                ' display.
                If Not SystemObj.ITVRLink(index).isMultipleLink Then
                    'qua setto le rispettive caselle di testo per interferenza se si tratta appunto di una una singola stazione
                    If LCIInterfererLinkBudget.Text = " " Then
                        Me.LCIInterfererLinkBudget.Text = "Interference Link" + vbNewLine + "Carrier - Data"
                    End If
                    ' These values are written into the interferer column at the same row
                    ' positions as the matching victim captions.
                    TxPowerInterfe = ITVRLink.Transmitter.TXPower.ToString("##0.000 dBW", culture_enUS)
                    TxGainInterfe = ITVRLink.TXGain.ToString("#0.00 dBi", culture_enUS)
                    SpaceLossInterfe = ITVRLink.SpaceLoss.ToString("##0.00 dB", culture_enUS)
                    DegradationVictim = VTVRLink.Receiver.FeederLoss.ToString("##0.00 dB", culture_enUS)
                    Dim TxCrossAngleCalc: TxCrossAngleCalc = (ITVRLink.TXCrossAngle * (180.0F / Math.PI)).ToString(degUnit, culture_enUS)
                    RxGainInterfe = ITVRLink.RXGain.ToString("#0.00 dBi", culture_enUS)
                    ' This row adds the polarisation loss to the environmental attenuation,
                    ' whereas the victim column shows the environmental attenuation alone.
                    iDpolarisationLossesInterfe = (ITVRLink.Transmitter.EnvAttenuation + ITVRLink.Transmitter.PolarisationLoss).ToString("##0.00 dB", culture_enUS)
                    If Not isCarrierOnly Then
                        ' The linear interference fractions are turned into dB with 10*log10; a
                        ' fraction of 0.5 gives "-3.01 dB", and a fraction of 0 gives negative
                        ' infinity from Math.Log10.
                        IntegFactorInterfe = (10 * Math.Log10(ITVRLink.CarrierLoopIntFraction)).ToString("##0.00 dB", culture_enUS) + "    " + (10 * Math.Log10(ITVRLink.DataLoopIntFraction)).ToString("##0.00 dB", culture_enUS)
                        RxSignalInterfe = ITVRLink.CarrierLoopIdB.ToString("##0.000 dBW", culture_enUS) + "   " + ITVRLink.DataLoopIdB.ToString("##0.000 dBW", culture_enUS)
                    ElseIf isCarrierOnly Then
                        IntegFactorInterfe = (10 * Math.Log10(ITVRLink.CarrierLoopIntFraction)).ToString("##0.00 dB", culture_enUS) + "      N/A   "
                        RxSignalInterfe = ITVRLink.CarrierLoopIdB.ToString("##0.000 dBW", culture_enUS) + "      N/A   "
                    End If
                    ' The extra vbNewLines leave empty rows for the feeder loss, degradation and
                    ' modulation rows, so the values land on rows 1, 2, 4, 5, 6, 8, 10 and 11 of
                    ' the caption column, with the received interference level on "Received power
                    ' levels".
                    InterfererLinkBudget.Text = TxPowerInterfe + vbNewLine + TxGainInterfe + vbNewLine + vbNewLine +
                            SpaceLossInterfe + vbNewLine +
                            RxGainInterfe + vbNewLine +
                            DegradationVictim + vbNewLine + vbNewLine +
                            iDpolarisationLossesInterfe + vbNewLine + vbNewLine +
                            IntegFactorInterfe + vbNewLine +
                            RxSignalInterfe

                Else
                    If Not isCarrierOnly Then
                        RxSignalInterfe = ITVRLink.CarrierLoopIdB.ToString("##0.000 dBW", culture_enUS) + "   " + ITVRLink.DataLoopIdB.ToString("##0.000 dBW", culture_enUS)
                    ElseIf isCarrierOnly Then
                        RxSignalInterfe = ITVRLink.CarrierLoopIdB.ToString("##0.000 dBW", culture_enUS) + "      N/A   "

                    End If
                    ' Five leading newlines put the message on rows 6 and 7, and the four newlines
                    ' after it put the received interference level on row 11, the "Received power
                    ' levels" row.
                    InterfererLinkBudget.Text = vbNewLine + vbNewLine + vbNewLine + vbNewLine + vbNewLine +
                             "FOR MORE DETAILS" + vbNewLine + "OPEN STATIONS DISPLAY" + vbNewLine + vbNewLine + vbNewLine +
                             vbNewLine +
                             RxSignalInterfe
                    ' The "Interference Link" header is cleared here because this column no longer
                    ' holds a per-row breakdown.
                    LCIInterfererLinkBudget.Text = " "
                End If
            Else
                'la prima cosa da fare per prudenza è nullificare le caselle di testo per interferenza, non è detto che nell iterazione precedente non ci fosse interferenza
                'e rimangano quindi il testo di interferenza e i parametri di calcolo compilati
                InterfererLinkBudget.Text = vbNewLine + vbNewLine + vbNewLine + vbNewLine + color + "NO INTERFERENCE</color>"
                ' The header is cleared so that the next call with a single interferer sees " "
                ' and writes it again.
                LCIInterfererLinkBudget.Text = " "
            End If
        Else
            'controllo se non c'è trasmissione e se non l ho annullato a livello visivo lo faccio,la condizione è fatta per gestire il fatto che altrimenti
            'questa funzione parte all'infinito perchè si chiama durante il campionamento temporale
            If Not VTVRLink.LinkTransmission Then
                ' The clearing runs only while the captions are still shown, so later updates
                ' without transmission change nothing. Resetting LinkBudgetLabelV to " " lets the
                ' captions be rebuilt once transmission resumes.
                If LinkBudgetLabelV.Text <> " " Then
                    InterfererLinkBudget.Text = " "
                    VictimLinkBudget.Text = " "
                    LinkBudgetLabelV.Text = " "
                    LCIInterfererLinkBudget.Text = " "
                    Me.LCIVictimLinkBudget.Text = " "
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Builds the central caption column (InfoLabelVictim) and two value columns, victim and
    ''' interferer, by appending rows section by section. Interferer values are appended only where
    ''' a victim caption row exists, so both value columns stay aligned with the single caption
    ''' column.
    ''' </summary>
    Private Sub UpdateInfo(ByVal index As Integer)
        'gestisco qua l'output di testo sul ricevitore della parte centrale 
        Dim VTVRLink As LinkCls = SystemObj.VTVRLink
        Dim ITVRLink As LinkCls = SystemObj.ITVRLink(index)
        Dim RangeInterfer, RangeRateInterfer, RangeVictim, RangeRateVictim As String
        Dim F0TxInterfer, F0RxInterfer, DopplerInterfer, DopplerRateInterfer As String
        Dim F0TxVictim, F0RxVictim, DopplerVictim, DopplerRateVictim As String
        Dim AngleCETxInterfer, AngleCERxInterfer, AngleCETxVictim, AngleCERxVictim As String
        Dim ElevationVictim, ElevationInterfer As String
        Dim CrossAngleRxVictim, CrossAngleTxVictim, CrossAngleRxInterfer, CrossAngleTxInterfer As String
        Dim degUnit As String = " ###0.00 °"
        RangeInterfer = ""
        RangeRateInterfer = ""
        RangeVictim = ""
        RangeRateVictim = ""
        'qua metto un po' di pezze perchè queste label vanno create a mano
        '#####################################################################
        'la condizione sotto è stata messa perchè altrimenti restano le scritte anche qua dentro
        'posso avere vittima e aggessore, solo vittima o nessuno 
        InfoLabelVictim.Text = " "
        InfoValueInterferer.Text = " "
        InfoValueVictim.Text = " "
        ' Each header is set or cleared on its own flag, so with no victim transmission the
        ' interferer header can still appear, even though no values are written below it.
        If VTVRLink.LinkTransmission Then
            LCIInfoValueVictim.Text = "Victim Link" + vbNewLine
        Else
            LCIInfoValueVictim.Text = " "
        End If
        If ITVRLink.InterferenceEventFlag Then
            LCIInfoValueInterferer.Text = "Interference Link" + vbNewLine
        Else
            LCIInfoValueInterferer.Text = " "
        End If

        ' Every section below is added only while the victim link transmits; without it, the
        ' columns keep the single space set above.
        If VTVRLink.LinkTransmission Then
            ' Range and range rate use four decimals, for example 1234.5 formatted as "1234.5000
            ' km".
            RangeVictim = (VTVRLink.RangeTXRX).ToString("######0.0000 km", culture_enUS)
            Me.InfoLabelVictim.Text = "Range RX - TX" + vbNewLine
            Me.InfoValueVictim.Text = RangeVictim + vbNewLine
            RangeRateVictim = (VTVRLink.RangeRateTXRX).ToString("#######0.0000 km/s", culture_enUS)
            Me.InfoLabelVictim.Text += "Range Rate RX - TX" + vbNewLine
            Me.InfoValueVictim.Text += RangeRateVictim + vbNewLine
            ' The interferer column has no captions of its own; its rows sit beside the victim
            ' captions, so it is filled only inside the victim branch.
            If ITVRLink.InterferenceEventFlag Then
                RangeInterfer = (ITVRLink.RangeTXRX).ToString("######0.0000 km", culture_enUS)
                Me.InfoValueInterferer.Text += RangeInterfer + vbNewLine
                RangeRateInterfer = (ITVRLink.RangeRateTXRX).ToString("#######0.0000 km/s", culture_enUS)
                Me.InfoValueInterferer.Text += RangeRateInterfer + vbNewLine
            End If
        End If

        'BLOCCO SULLE FREQUENZE E DOPPLER, velocità doppler e SI
        '##########################################################################################################
        F0TxInterfer = ""
        F0RxInterfer = ""
        DopplerInterfer = ""
        DopplerRateInterfer = ""
        F0TxVictim = ""
        F0RxVictim = ""
        DopplerVictim = ""
        DopplerRateVictim = ""
        If VTVRLink.LinkTransmission Then
            F0TxVictim = (VTVRLink.TransmittedFrequency).ToString("##0.000000 GHz", culture_enUS)
            F0RxVictim = (VTVRLink.ReceivedFrequency).ToString("##0.000000 GHz", culture_enUS)
            DopplerVictim = (VTVRLink.Doppler).ToString("#######0.00 kHz", culture_enUS)
            DopplerRateVictim = (VTVRLink.DopplerRate).ToString("#######0.00 kHz/s", culture_enUS)
            ' The leading vbNewLine leaves an empty row between sections, and the same vbNewLine
            ' is added to both value columns so that their rows stay in step.
            Me.InfoLabelVictim.Text += vbNewLine + "Transmitted Frequency" + vbNewLine + "Received Frequency" + vbNewLine + "Doppler" + vbNewLine + "Doppler Rate" + vbNewLine
            Me.InfoValueVictim.Text += vbNewLine + F0TxVictim + vbNewLine + F0RxVictim + vbNewLine + DopplerVictim + vbNewLine + DopplerRateVictim + vbNewLine
            If ITVRLink.InterferenceEventFlag Then
                F0TxInterfer = (ITVRLink.TransmittedFrequency).ToString("##0.000000 GHz", culture_enUS)
                F0RxInterfer = (ITVRLink.ReceivedFrequency).ToString("##0.000000 GHz", culture_enUS)
                DopplerInterfer = (ITVRLink.Doppler).ToString("#######0.00 kHz", culture_enUS)
                DopplerRateInterfer = (ITVRLink.DopplerRate).ToString("#######0.00 kHz/s", culture_enUS)
                Me.InfoValueInterferer.Text += vbNewLine + F0TxInterfer + vbNewLine + F0RxInterfer + vbNewLine + DopplerInterfer + vbNewLine + DopplerRateInterfer + vbNewLine
            End If
        End If
        '##########################################################################################################


        AngleCETxInterfer = ""
        AngleCERxInterfer = ""
        AngleCETxVictim = ""
        AngleCERxVictim = ""
        ElevationVictim = ""
        ElevationInterfer = ""
        CrossAngleRxVictim = ""
        CrossAngleTxVictim = ""
        CrossAngleRxInterfer = ""
        CrossAngleTxInterfer = ""
        If VTVRLink.LinkTransmission Then
            ' The angles are converted from radians by multiplying by 180/π; for example, 0.5
            ' becomes " 28.65 °".
            AngleCETxVictim = (VTVRLink.AngleECRXTX * (180.0F / Math.PI)).ToString(degUnit, culture_enUS)
            Me.InfoLabelVictim.Text += vbNewLine + "Earth Centre - RX - TX Angle" + vbNewLine
            Me.InfoValueVictim.Text += vbNewLine + AngleCETxVictim + vbNewLine
            AngleCERxVictim = (VTVRLink.AngleECTXRX * (180.0F / Math.PI)).ToString(degUnit, culture_enUS)
            Me.InfoLabelVictim.Text += "Earth Centre - TX - RX Angle" + vbNewLine
            Me.InfoValueVictim.Text += AngleCERxVictim + vbNewLine
            If ITVRLink.InterferenceEventFlag Then
                ' The interferer angles are appended in the same order as the victim's two angle
                ' rows, so each lines up with its caption.
                AngleCERxInterfer = (ITVRLink.AngleECRXTX * (180.0F / Math.PI)).ToString(degUnit, culture_enUS)
                Me.InfoValueInterferer.Text += vbNewLine + AngleCERxInterfer + vbNewLine
                AngleCETxInterfer = (ITVRLink.AngleECTXRX * (180.0F / Math.PI)).ToString(degUnit, culture_enUS)
                Me.InfoValueInterferer.Text += AngleCETxInterfer + vbNewLine
            End If
            ' The elevation row exists only when the victim receiver's PlayerType is "ES", and its
            ' value is formatted as held, without the radian conversion used for the angles above.
            If VTVRLink.Receiver.PlayerType = "ES" Then
                ElevationVictim = (VTVRLink.TXElevationRX).ToString(degUnit, culture_enUS)
                Me.InfoLabelVictim.Text += "Elevation Angle" + vbNewLine
                Me.InfoValueVictim.Text += ElevationVictim + vbNewLine
            End If
            ' The interferer elevation is tied to the victim receiver's PlayerType, not the
            ' interferer's, because it has to fill the caption row that only the victim condition
            ' creates.
            If ITVRLink.InterferenceEventFlag Then
                If VTVRLink.Receiver.PlayerType = "ES" Then
                    ElevationInterfer = (ITVRLink.TXElevationRX).ToString(degUnit, culture_enUS)
                    Me.InfoValueInterferer.Text += ElevationInterfer + vbNewLine
                End If
            End If
            If VTVRLink.Transmitter.PlayerType = "ES" Then
                ElevationVictim = (VTVRLink.RXElevationTX).ToString(degUnit, culture_enUS)
                Me.InfoLabelVictim.Text += "Receiver Elevation Angle" + vbNewLine
                Me.InfoValueVictim.Text += ElevationVictim + vbNewLine
                If ITVRLink.InterferenceEventFlag Then
                    ' The interferer has no value for this row, so a single space holds its place
                    ' and keeps the rows that follow aligned.
                    Me.InfoValueInterferer.Text += " " + vbNewLine
                End If
            End If
            ' The last caption has no trailing newline, and the two cross-angle values appended
            ' after it complete the column.
            Me.InfoLabelVictim.Text += "Receiver Antenna Angle" + vbNewLine + "Transmitter Antenna Angle"
            CrossAngleRxVictim = (VTVRLink.RXCrossAngle * (180.0F / Math.PI)).ToString(degUnit, culture_enUS)
            Me.InfoValueVictim.Text += CrossAngleRxVictim + vbNewLine
            CrossAngleTxVictim = (VTVRLink.TXCrossAngle * (180.0F / Math.PI)).ToString(degUnit, culture_enUS)
            Me.InfoValueVictim.Text += CrossAngleTxVictim + vbNewLine
            If ITVRLink.InterferenceEventFlag Then
                CrossAngleRxInterfer = (ITVRLink.RXCrossAngle * (180.0F / Math.PI)).ToString(degUnit, culture_enUS)
                Me.InfoValueInterferer.Text += CrossAngleRxInterfer + vbNewLine
                CrossAngleTxInterfer = (ITVRLink.TXCrossAngle * (180.0F / Math.PI)).ToString(degUnit, culture_enUS)
                Me.InfoValueInterferer.Text += CrossAngleTxInterfer + vbNewLine
            End If
            ' With several interferers, the interferer values built above are discarded and the
            ' whole column is replaced by the pointer message.
            If SystemObj.ITVRLink(index).isMultipleLink Then
                Me.InfoValueInterferer.Text = vbNewLine + vbNewLine + vbNewLine +
                             "FOR MORE DETAILS" + vbNewLine + "OPEN STATIONS DISPLAY"
            End If
        End If


    End Sub


    ''' <summary>
    ''' Clears every panel label to a single space rather than an empty string, because the budget
    ''' method treats " " as "not shown" and writes its captions again on the next update. Besides
    ''' the labels filled in this file, it also clears the interference columns and their captions.
    ''' </summary>
    Public Sub SetBlank()
        'metto qua tutto vuoto, posso richiamare la subroutine quando voglio eliminare tutto quello che viene scritto su canvas
        LCIgeometry1.Text = " "
        LCIgeometry2.Text = " "
        LCIgeometry3.Text = " "
        LCIgeometry4.Text = " "
        LCIgeometry5.Text = " "
        LCIgeometry6.Text = " "
        Me.ColumnID.Text = " "
        Me.ColumnX.Text = " "
        Me.ColumnY.Text = " "
        Me.ColumnZ.Text = " "
        Me.ColumnLongitude.Text = " "
        Me.ColumnLatitude.Text = " "
        Me.ColumnAltitude.Text = " "
        Me.GeomLabel.Text = " "
        Me.InterfererLinkBudget.Text = " "
        Me.VictimLinkBudget.Text = " "
        Me.LinkBudgetLabelV.Text = " "
        LCIInterfererLinkBudget.Text = " "
        Me.LCIVictimLinkBudget.Text = " "
        ' InterfererLinkBudget and LCIInterfererLinkBudget were already cleared a few lines above;
        ' writing them again leaves the same single space.
        Me.InterfererLinkBudget.Text = " "
        Me.LCIInterfererLinkBudget.Text = " "
        Me.InfoLabelVictim.Text = " "
        Me.InfoValueVictim.Text = " "
        Me.InfoValueInterferer.Text = " "
        Me.LCIInfoValueVictim.Text = " "
        Me.LCIInfoValueInterferer.Text = " "
        ' The interference columns and their captions are cleared here together with everything
        ' else.
        Me.InterferenceLabel.Text = " "
        Me.ColumnCI.Text = " "
        Me.ColumnCaNI.Text = " "
        Me.ColumnEsNoIo.Text = " "
        Me.ColumnNoIo.Text = " "
        LCINoIo.Text = " "
        LCIEsNoIo.Text = " "
        LCICI.Text = " "
        LCICaNI.Text = " "

    End Sub

End Class
