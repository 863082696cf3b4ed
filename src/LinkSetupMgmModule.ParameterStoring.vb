' Copies the link setup form's entries into one DataRow of a link dataset, as text or flag values
' keyed by column name. UItoDSLink_Pars writes the TX and RX link parameters.
' UItoDSLink_Modulation and UItoDSLink_Antenna fill the modulation and antenna columns of the same
' row. UItoDSLink_Modulation reads back the "TXIFIC" value that UItoDSLink_Pars stored, so it must
' run after it on that row. Each function returns an empty string on success, or error text naming
' the section whose copy threw; that section's values are then only partly written.
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.OleDb
Partial Module LinkSetupMgmModule
    ''' <summary>
    ''' Fills TX columns, then RX columns, in two separate Try blocks, so a failure in the TX part
    ''' still lets the RX part run. Both error messages are appended without a separator, so a
    ''' double failure returns them run together.
    ''' </summary>
    Private Function UItoDSLink_Pars(LinkSetupObj As LinkSetupMgmForm, ByRef row As DataRow) As String

        UItoDSLink_Pars = ""
        Try
            ' CStr of the Boolean stores "True" or "False". The modulation function later compares
            ' against exactly "True".
            row("TXIFIC") = CStr(LinkSetupObj.TXRXIFIC)

            ' IFIC mode stores a bandwidth and power density instead of SymbolRate, TXFeederLoss,
            ' Butterworth and VCM/ACM details. Those columns keep whatever value the row already
            ' held.
            If LinkSetupObj.TXRXIFIC Then
                row("TXPower") = TextBoxToString(LinkSetupObj.TXPars.TXPower.Text)
                row("Frequency") = TextBoxToString(LinkSetupObj.TXPars.Frequency.Text)
                row("IFICPowerDensity") = TextBoxToString(LinkSetupObj.TXIficPars.TXIFICPowerDensity.Text)
                ' The symbol-rate box is scaled by 1000 and formatted with the en-US culture, so
                ' the decimal point is always '.'; e.g. "2.5" becomes "2500".
                row("TXIFICBandwidth") = (TextBoxToDouble(LinkSetupObj.TXPars.SymbolRate.Text) * 1000).ToString(culture_enUS)
                row("TXPolarisationLoss") = TextBoxToString(LinkSetupObj.TXPars.PolarizationLoss.Text)
                row("TXEnvAttenuation") = TextBoxToString(LinkSetupObj.TXPars.AddAttenuation.Text)
                ' The flag is inverted: a checked TransmVisible box stores "False" for continuous
                ' transmission, and an unchecked one stores "True".
                If LinkSetupObj.TXPars.TransmVisible.Checked = True Then
                    row("TransmContinuos") = "False"
                Else
                    row("TransmContinuos") = "True"
                End If
                ' In IFIC mode the Butterworth and VCM/ACM flags are forced off so that stale
                ' settings from a non-IFIC setup are not reused.
                row("ButterWorth") = "False"
                row("VcmAcmMode") = "False"
            Else
                row("TXPower") = TextBoxToString(LinkSetupObj.TXPars.TXPower.Text)
                row("Frequency") = TextBoxToString(LinkSetupObj.TXPars.Frequency.Text)
                ' Same scaling as the IFIC bandwidth, but stored under SymbolRate; e.g. "0.3" is
                ' stored as "300".
                row("SymbolRate") = (TextBoxToDouble(LinkSetupObj.TXPars.SymbolRate.Text) * 1000).ToString(culture_enUS)
                row("TXPolarisationLoss") = TextBoxToString(LinkSetupObj.TXPars.PolarizationLoss.Text)
                row("TXEnvAttenuation") = TextBoxToString(LinkSetupObj.TXPars.AddAttenuation.Text)

                ' Feeder loss on the TX side is only kept when a complete link (TX and RX) is
                ' being set up.
                If LinkSetupObj.CompleteLink = True Then
                    row("TXFeederLoss") = TextBoxToString(LinkSetupObj.TXPars.FeederLoss.Text)
                End If

                If LinkSetupObj.TXPars.TransmVisible.Checked = True Then
                    row("TransmContinuos") = "False"
                Else
                    row("TransmContinuos") = "True"
                End If

                ' Order and frequency are only written when the filter is on. Turning it off sets
                ' just the flag and leaves the old order and frequency in the row.
                If LinkSetupObj.TXPars.ButterworthFilter Then
                    row("ButterWorth") = "True"
                    row("ButterWorthOrder") = TextBoxToString(LinkSetupObj.TXPars.ButterWorthObj.Order.Text)
                    row("ButterWorthFrequency") = TextBoxToString(LinkSetupObj.TXPars.ButterWorthObj.Frequency.Text)
                Else
                    row("ButterWorth") = "False"
                End If

                If LinkSetupObj.TXPars.VcmAcm = True Then
                    row("VcmAcmMode") = "True"

                    ' Both strings start empty and are stored as they are after GetAngleGain
                    ' returns, so the VCM/ACM columns hold whatever text that call leaves in them.
                    Dim Angle As String = ""
                    Dim Gain As String = ""
                    LinkSetupObj.TXPars.VcmAcmObj.GetAngleGain(Angle, Gain)

                    row("VcmAcmAngle") = Angle
                    row("VcmAcmGain") = Gain
                Else
                    row("VcmAcmMode") = "False"
                End If

            End If


            ' An angle is stored only if the exclusion cone is selected and its button is enabled.
            ' Otherwise DBNull clears any earlier angle, so a disabled cone cannot leave a value
            ' behind.
            If LinkSetupObj.TXPars.ExclusionCone = True And LinkSetupObj.TXPars.ExclusionButton.Enabled = True Then
                row("ExclusionAngle") = TextBoxToString(LinkSetupObj.TXPars.ExclusionConeObj.ExclusionAngle.Text)
            Else
                row("ExclusionAngle") = System.DBNull.Value
            End If

            ' Duty cycle is written in both IFIC and non-IFIC mode, and is the last TX column set.
            row("DutyCycle") = TextBoxToString(LinkSetupObj.TXPars.DutyCycleValue.Text)

        Catch ex As Exception
            UItoDSLink_Pars = UItoDSLink_Pars & "Error on Link DS updating: " & " " & "TX Parameters"
        End Try

        Try
            ' RX columns are only written for a complete link; for a TX-only setup the row's RX
            ' columns stay as they were.
            If LinkSetupObj.CompleteLink = True Then
                ' Unlike TXIFIC, the Boolean is assigned directly rather than through CStr.
                row("RXIFIC") = LinkSetupObj.TXRXIFIC
                row("NoiseTemp") = TextBoxToString(LinkSetupObj.HWPars.NoiseTemp.Text)
                row("RXFeederLoss") = TextBoxToString(LinkSetupObj.HWPars.FeederLoss.Text)

                ' MatchedFilterType is only written when the matched filter is checked; sinxx
                ' selects "sinxoverx", and anything else selects "sinxoverxsquared".
                If LinkSetupObj.HWPars.RXMatchedFilter.Checked = True Then
                    row("RXMatchedFilter") = "True"
                    If LinkSetupObj.HWPars.sinxx.Checked = True Then
                        row("MatchedFilterType") = "sinxoverx"
                    Else
                        row("MatchedFilterType") = "sinxoverxsquared"
                    End If
                Else
                    row("RXMatchedFilter") = "False"
                End If

                If LinkSetupObj.TXRXIFIC = False Then
                    ' Loop bandwidths are scaled by 1000 and en-US formatted like the symbol rate;
                    ' e.g. "1.2" becomes "1200".
                    row("BWDataLoop") = (TextBoxToDouble(LinkSetupObj.LoopPars.DataLoopBW.Text) * 1000).ToString(culture_enUS)
                    row("BWCarrierLoop") = (TextBoxToDouble(LinkSetupObj.LoopPars.CarrierLoopBW.Text) * 1000).ToString(culture_enUS)
                    row("TechDegCarrierLoop") = TextBoxToString(LinkSetupObj.LoopPars.CarrierLoopDeg.Text)
                    row("TechDegDataLoop") = TextBoxToString(LinkSetupObj.LoopPars.DataLoopDeg.Text)

                    ' Squaring loss applies only to the four PSK schemes; for any other modulation
                    ' the SquaringLoss column is left untouched.
                    If CStr(LinkSetupObj.ModulationPars.ModulationType.SelectedItem) = "BPSK" Or CStr(LinkSetupObj.ModulationPars.ModulationType.SelectedItem) = "QPSK" Or CStr(LinkSetupObj.ModulationPars.ModulationType.SelectedItem) = "8PSK" Or CStr(LinkSetupObj.ModulationPars.ModulationType.SelectedItem) = "16PSK" Then
                        row("SquaringLoss") = TextBoxToString(LinkSetupObj.LoopPars.SquaringLoss.Text)
                    End If

                Else
                    ' In IFIC mode BWDataLoop holds the RX IFIC bandwidth (×1000) instead of a
                    ' tracking-loop bandwidth, and no carrier-loop or degradation columns are
                    ' written.
                    row("BWDataLoop") = (TextBoxToDouble(LinkSetupObj.RXIficPars.IFICBandwidth.Text) * 1000).ToString(culture_enUS)
                End If

            End If
        Catch ex As Exception
            UItoDSLink_Pars = UItoDSLink_Pars & "Error on Link DS updating: " & " " & "RX Parameters"
        End Try

    End Function

    ''' <summary>
    ''' Writes the scheme name, then only the fields that scheme uses; unused fields keep their
    ''' previous row values.
    ''' </summary>
    Private Function UItoDSLink_Modulation(ModulationForm As ModulationSubForm2, ByRef row As DataRow) As String

        UItoDSLink_Modulation = ""

        Try

            ' Reads back the TXIFIC text stored by UItoDSLink_Pars. If that column is missing or
            ' not yet written, the value differs from "True" and modulation is stored as for a
            ' non-IFIC link.
            If STRParameterToString(row, "TXIFIC") <> "True" Then

                row("ModulationScheme") = CStr(ModulationForm.ModulationType.SelectedItem)

                Select Case CStr(ModulationForm.ModulationType.SelectedItem)
                    Case "BPSK", "QPSK", "8PSK", "16PSK"

                        row("Leakage") = TextBoxToString(ModulationForm.Leakage.Text)

                    ' Carrier-only needs no extra parameters; only ModulationScheme is stored.
                    Case "Carrier Only"

                    Case "Squarewave Subcarrier", "Sinewave Subcarrier"

                        row("ModulationIndex") = TextBoxToString(ModulationForm.ModulationIndex.Text)
                        ' Subcarrier frequency gets the same ×1000 en-US conversion; e.g. "16"
                        ' becomes "16000".
                        row("SubcarrierFrequency") = (TextBoxToDouble(ModulationForm.Subcarrier.Text) * 1000).ToString(culture_enUS)

                    ' A scheme name matching no case still gets ModulationScheme written, with no
                    ' further columns.
                    Case "BI-PHASE", "Ranging Signal"

                        row("ModulationIndex") = TextBoxToString(ModulationForm.ModulationIndex.Text)

                End Select

            End If

        Catch ex As Exception
            UItoDSLink_Modulation = UItoDSLink_Modulation & "Error on DS updating: " & " " & "Interferer Modulation"
        End Try

    End Function

    ''' <summary>
    ''' TXorRX is a column-name prefix, so one routine serves both ends: "TX" writes
    ''' "TXAntennaPattern", "TXDiameter" and so on.
    ''' </summary>
    Private Function UItoDSLink_Antenna(AntennaForm As AntennaSubForm, TXorRX As String, ByRef row As DataRow) As String


        UItoDSLink_Antenna = ""

        ' Written outside the Try, so an exception here reaches the caller instead of becoming
        ' returned error text.
        row(TXorRX & "AntennaPattern") = CStr(AntennaForm.AntennaType.SelectedItem)

        Try

            ' Switches on the pattern just stored in the row rather than the combo box, so both
            ' always agree.
            Select Case STRParameterToString(row, TXorRX & "AntennaPattern")

                ' Every pattern in this list is described by diameter, maximum gain and efficiency
                ' only.
                Case "Parabolic-APP 7 / Annex 6", "Parabolic-APP 8 / Annex 3", "Parabolic-F.699", "Parabolic-APP 7 / Annex 3", "Parabolic-F.699-3dB", "Parabolic-F.1245", "MOD APP 7 / Annex 3", "Parabolic-S.465", "Parabolic-32-25log(phi)", "Parabolic-S.580", "Parabolic-S.1428", "Parabolic-EN302217-38dBi", "Parabolic-EN302217-50dBi", "Parabolic-RS.1813a", "Parabolic-RS.1813p", "Parabolic-Hibleo-2", "Phased Array HAPS", "Phased-Array-Hibleo-2-TG1-9"

                    row(TXorRX & "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX & "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX & "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)

                ' These patterns are characterised by their peak gain alone.
                Case "RotatingAntenna", "F.1336 Toroidal", "F.1336 low gain directional", "Toroid", "Shaped", "Cardioid", "Automotive-Radar", "Omnidirectional", "Isoflux"

                    row(TXorRX & "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)

                Case "Parabolic-A-25log(phi)"

                    row(TXorRX & "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX & "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX & "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)
                    row(TXorRX & "CoefA") = TextBoxToString(AntennaForm.ACoefficient.Text)

                Case "Parabolic-SA.1811p", "Parabolic-SA.1811a"

                    row(TXorRX & "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX & "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX & "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)
                    row(TXorRX & "SurfaceAccuracy") = TextBoxToString(AntennaForm.SurfaceAccuracy.Text)

                Case "Parabolic-S.672"

                    row(TXorRX & "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX & "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX & "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)
                    row(TXorRX & "Z") = TextBoxToString(AntennaForm.Z.Text)

                    ' The LN combo index maps to fixed levels: 0 gives "-20" and 1 gives "-25".
                    ' Any other index, such as -1 with nothing selected, leaves LN unchanged.
                    If AntennaForm.LNCombo.SelectedIndex = 0 Then
                        row(TXorRX & "LN") = "-20"
                    End If

                    If AntennaForm.LNCombo.SelectedIndex = 1 Then
                        row(TXorRX & "LN") = "-25"
                    End If

                    row(TXorRX & "Pointing") = AntennaForm.GetPointing()

                Case "Parabolic-S.672 Modified"

                    row(TXorRX & "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX & "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX & "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)
                    ' This variant takes LN and LF as free text instead of a fixed combo choice.
                    row(TXorRX & "LN") = TextBoxToString(AntennaForm.LN.Text)
                    row(TXorRX & "LF") = TextBoxToString(AntennaForm.LF.Text)
                    row(TXorRX & "Pointing") = AntennaForm.GetPointing()

                Case "Parabolic-S.672 Annex 1.1"

                    row(TXorRX & "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX & "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX & "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)

                    ' Three choices here: index 0 gives "-20", 1 gives "-25", 2 gives "-30"; other
                    ' indices leave LN as it was.
                    If AntennaForm.LNCombo.SelectedIndex = 0 Then
                        row(TXorRX & "LN") = "-20"
                    End If

                    If AntennaForm.LNCombo.SelectedIndex = 1 Then
                        row(TXorRX & "LN") = "-25"
                    End If

                    If AntennaForm.LNCombo.SelectedIndex = 2 Then
                        row(TXorRX & "LN") = "-30"
                    End If

                    row(TXorRX & "Pointing") = AntennaForm.GetPointing()


                Case "Parabolic-S.1528"

                    row(TXorRX & "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX & "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX & "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)

                    ' S.1528 offers four levels: index 0 to 3 map to "-15", "-20", "-25", "-30".
                    If AntennaForm.LNCombo.SelectedIndex = 0 Then
                        row(TXorRX & "LN") = "-15"
                    End If

                    If AntennaForm.LNCombo.SelectedIndex = 1 Then
                        row(TXorRX & "LN") = "-20"
                    End If
                    If AntennaForm.LNCombo.SelectedIndex = 2 Then
                        row(TXorRX & "LN") = "-25"
                    End If

                    If AntennaForm.LNCombo.SelectedIndex = 3 Then
                        row(TXorRX & "LN") = "-30"
                    End If

                    row(TXorRX & "Pointing") = AntennaForm.GetPointing()
                    row(TXorRX & "Z") = TextBoxToString(AntennaForm.Z.Text)

                Case "User-Design"


                    Dim UserAngle As String = ""
                    Dim UserGain As String = ""

                    ' The user-defined table comes from the sub-form as text pairs; pointing is
                    ' also taken from that sub-form, under UDAPointing rather than Pointing.
                    AntennaForm.UDAformObj.GetAngleGain(UserAngle, UserGain)

                    row(TXorRX & "UserAngle") = UserAngle
                    row(TXorRX & "UserGain") = UserGain
                    row(TXorRX & "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX & "UDAPointing") = AntennaForm.UDAformObj.GetPointing()

                ' Adds the four roll-off and gain-law values from the special sub-form to the
                ' usual dish parameters.
                Case "Parabolic-special"

                    row(TXorRX & "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX & "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX & "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)
                    row(TXorRX & "RollOffStart") = TextBoxToString(AntennaForm.SpecialFormObj.RollOffStart.Text)
                    row(TXorRX & "RollOffEnd") = TextBoxToString(AntennaForm.SpecialFormObj.RollOffEnd.Text)
                    row(TXorRX & "GainConstant") = TextBoxToString(AntennaForm.SpecialFormObj.GainConstant.Text)
                    row(TXorRX & "LogConstant") = TextBoxToString(AntennaForm.SpecialFormObj.LogConstant.Text)

            End Select

        Catch ex As Exception
            ' The message includes the pattern name and the TX/RX prefix, so the caller can tell
            ' which antenna failed.
            UItoDSLink_Antenna = UItoDSLink_Antenna & "Error on DS updating: " & STRParameterToString(row, TXorRX & "AntennaPattern") & " " & TXorRX
        End Try


    End Function


End Module
