' Builds the parameter part of a new data-set row from an old one, copying only the columns that
' apply to a victim or an interferer link end. The single function first copies the IFIC flag and
' reads it back from the new row. It then uses that flag, together with the modulation scheme and
' the Butterworth, VCM/ACM and matched-filter flags, to decide which further columns to copy.
' Transmit and receive sections run in separate Try blocks whose failure messages are collected in
' the returned string, so one failing section does not stop the next.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Module LinkSetupMgmModule


    ''' <summary>
    ''' Returns an empty string when every section succeeds, otherwise the fixed messages of the
    ''' sections that threw, appended in order. Columns written before a failure stay in Newrow, so
    ''' a non-empty result can come with a partly filled row. OldRow is only read and Newrow is only
    ''' written.
    ''' </summary>
    Private Function NewDS_Pars(OldRow As DataRow, ByRef Newrow As DataRow, isVictim As Boolean) As String
        NewDS_Pars = ""

        ' The flag must be in Newrow before the checks below, because they read it from Newrow
        ' rather than OldRow; a victim only gets RXIFIC here and an interferer only TXIFIC.
        If (isVictim) Then
            Newrow.Item("RXIFIC") = DSMgmModule.STRParameterToString(OldRow, "RXIFIC")
        End If
        If (Not isVictim) Then
            Newrow.Item("TXIFIC") = DSMgmModule.STRParameterToString(OldRow, "TXIFIC")
        End If

        'CHECK ON PARAMETERS
        If (isVictim) Then
            Try
                ' With RXIFIC set, the victim's transmit side keeps only Frequency and
                ' TXEnvAttenuation; power, symbol rate, feeder loss and modulation are not copied.
                If DSMgmModule.STRParameterToBOOLEAN(Newrow, "RXIFIC") Then
                    Newrow.Item("Frequency") = DSMgmModule.STRParameterToString(OldRow, "Frequency")
                    Newrow.Item("TXEnvAttenuation") = DSMgmModule.STRParameterToString(OldRow, "TXEnvAttenuation")
                Else
                    Newrow.Item("TXPower") = DSMgmModule.STRParameterToString(OldRow, "TXPower")
                    Newrow.Item("Frequency") = DSMgmModule.STRParameterToString(OldRow, "Frequency")
                    Newrow.Item("SymbolRate") = DSMgmModule.STRParameterToString(OldRow, "SymbolRate")
                    Newrow.Item("TXEnvAttenuation") = DSMgmModule.STRParameterToString(OldRow, "TXEnvAttenuation")
                    Newrow.Item("TXFeederLoss") = DSMgmModule.STRParameterToString(OldRow, "TXFeederLoss")
                    Newrow.Item("ModulationScheme") = DSMgmModule.STRParameterToString(OldRow, "ModulationScheme")
                    ' VB Select Case has no fall-through, so the four PSK cases and "Carrier Only"
                    ' copy nothing extra. For example "Sinewave Subcarrier" copies ModulationIndex
                    ' and SubcarrierFrequency, "BI-PHASE" copies only ModulationIndex, and a
                    ' scheme not listed copies nothing.
                    Select Case DSMgmModule.STRParameterToString(Newrow, "ModulationScheme")
                        Case "BPSK"
                        Case "8PSK"
                        Case "16PSK"
                        Case "QPSK"
                        Case "Carrier Only"
                        Case "Squarewave Subcarrier"
                            Newrow.Item("ModulationIndex") = DSMgmModule.STRParameterToString(OldRow, "ModulationIndex")
                            Newrow.Item("SubcarrierFrequency") = DSMgmModule.STRParameterToString(OldRow, "SubcarrierFrequency")
                        Case "Sinewave Subcarrier"
                            Newrow.Item("ModulationIndex") = DSMgmModule.STRParameterToString(OldRow, "ModulationIndex")
                            Newrow.Item("SubcarrierFrequency") = DSMgmModule.STRParameterToString(OldRow, "SubcarrierFrequency")
                        Case "BI-PHASE"
                            Newrow.Item("ModulationIndex") = DSMgmModule.STRParameterToString(OldRow, "ModulationIndex")
                        Case "Ranging Signal"
                            Newrow.Item("ModulationIndex") = DSMgmModule.STRParameterToString(OldRow, "ModulationIndex")
                    End Select
                End If
            Catch ex As Exception
                ' Any exception ends the victim transmit copy at that point, but the receive
                ' section below still runs.
                NewDS_Pars += "Error during DS GENERATION: VICTIM TX Parameters"
            End Try
        Else
            Try
                ' For an IFIC interferer, the IFIC power density and bandwidth take the place of
                ' symbol rate and modulation, and Butterworth and VCM/ACM are written as the
                ' literal "False" instead of being copied.
                If DSMgmModule.STRParameterToBOOLEAN(Newrow, "TXIFIC") Then
                    Newrow.Item("TXPower") = DSMgmModule.STRParameterToString(OldRow, "TXPower")
                    Newrow.Item("Frequency") = DSMgmModule.STRParameterToString(OldRow, "Frequency")
                    Newrow.Item("IFICPowerDensity") = DSMgmModule.STRParameterToString(OldRow, "IFICPowerDensity")
                    Newrow.Item("TXIFICBandwidth") = DSMgmModule.STRParameterToString(OldRow, "TXIFICBandwidth")
                    Newrow.Item("TXPolarisationLoss") = DSMgmModule.STRParameterToString(OldRow, "TXPolarisationLoss")
                    Newrow.Item("TXEnvAttenuation") = DSMgmModule.STRParameterToString(OldRow, "TXEnvAttenuation")
                    Newrow.Item("TransmContinuos") = DSMgmModule.STRParameterToString(OldRow, "TransmContinuos")
                    Newrow.Item("ButterWorth") = "False"
                    Newrow.Item("VcmAcmMode") = "False"

                Else
                    Newrow.Item("TXPower") = DSMgmModule.STRParameterToString(OldRow, "TXPower")
                    Newrow.Item("Frequency") = DSMgmModule.STRParameterToString(OldRow, "Frequency")
                    Newrow.Item("SymbolRate") = DSMgmModule.STRParameterToString(OldRow, "SymbolRate")
                    Newrow.Item("TXPolarisationLoss") = DSMgmModule.STRParameterToString(OldRow, "TXPolarisationLoss")
                    Newrow.Item("TXEnvAttenuation") = DSMgmModule.STRParameterToString(OldRow, "TXEnvAttenuation")
                    Newrow.Item("TransmContinuos") = DSMgmModule.STRParameterToString(OldRow, "TransmContinuos")
                    Newrow.Item("Butterworth") = DSMgmModule.STRParameterToString(OldRow, "Butterworth")
                    ' Order and frequency are copied only when the Butterworth flag just copied
                    ' reads true; otherwise those columns keep whatever Newrow already held.
                    If DSMgmModule.STRParameterToBOOLEAN(Newrow, "Butterworth") Then
                        Newrow.Item("ButterWorthOrder") = DSMgmModule.STRParameterToString(OldRow, "ButterWorthOrder")
                        Newrow.Item("ButterWorthFrequency") = DSMgmModule.STRParameterToString(OldRow, "ButterWorthFrequency")
                    End If
                    Newrow.Item("VcmAcmMode") = DSMgmModule.STRParameterToString(OldRow, "VcmAcmMode")
                    ' Angle and gain follow the same rule, depending on the VcmAcmMode value
                    ' copied on the line before.
                    If DSMgmModule.STRParameterToBOOLEAN(Newrow, "VcmAcmMode") Then
                        Newrow.Item("VcmAcmAngle") = DSMgmModule.STRParameterToString(OldRow, "VcmAcmAngle")
                        Newrow.Item("VcmAcmGain") = DSMgmModule.STRParameterToString(OldRow, "VcmAcmGain")
                    End If
                End If

                ' These steps apply to both IFIC and non-IFIC interferers. ExclusionAngle is
                ' copied only when it is non-empty. DutyCycle falls back to "100" when the old
                ' value is empty, so an empty old DutyCycle becomes "100" while "50" is copied as
                ' "50".
                If (DSMgmModule.STRParameterToString(OldRow, "ExclusionAngle") <> "") Then Newrow.Item("ExclusionAngle") = DSMgmModule.STRParameterToString(OldRow, "ExclusionAngle")
                If (DSMgmModule.STRParameterToString(OldRow, "DutyCycle") <> "") Then Newrow.Item("DutyCycle") = DSMgmModule.STRParameterToString(OldRow, "DutyCycle")
                If (DSMgmModule.STRParameterToString(OldRow, "DutyCycle") = "") Then Newrow.Item("DutyCycle") = "100"

                ' Only a non-IFIC interferer gets a modulation scheme. Unlike the victim branch,
                ' the four PSK cases also copy Leakage, so a QPSK interferer gets Leakage but no
                ' ModulationIndex.
                If Not DSMgmModule.STRParameterToBOOLEAN(Newrow, "TXIFIC") Then
                    Newrow.Item("ModulationScheme") = DSMgmModule.STRParameterToString(OldRow, "ModulationScheme")
                    Select Case DSMgmModule.STRParameterToString(Newrow, "ModulationScheme")
                        Case "BPSK"
                            Newrow.Item("Leakage") = DSMgmModule.STRParameterToString(OldRow, "Leakage")
                        Case "8PSK"
                            Newrow.Item("Leakage") = DSMgmModule.STRParameterToString(OldRow, "Leakage")
                        Case "16PSK"
                            Newrow.Item("Leakage") = DSMgmModule.STRParameterToString(OldRow, "Leakage")
                        Case "QPSK"
                            Newrow.Item("Leakage") = DSMgmModule.STRParameterToString(OldRow, "Leakage")
                        Case "Carrier Only"
                        Case "Squarewave Subcarrier"
                            Newrow.Item("ModulationIndex") = DSMgmModule.STRParameterToString(OldRow, "ModulationIndex")
                            Newrow.Item("SubcarrierFrequency") = DSMgmModule.STRParameterToString(OldRow, "SubcarrierFrequency")
                        Case "Sinewave Subcarrier"
                            Newrow.Item("ModulationIndex") = DSMgmModule.STRParameterToString(OldRow, "ModulationIndex")
                            Newrow.Item("SubcarrierFrequency") = DSMgmModule.STRParameterToString(OldRow, "SubcarrierFrequency")
                        Case "BI-PHASE"
                            Newrow.Item("ModulationIndex") = DSMgmModule.STRParameterToString(OldRow, "ModulationIndex")
                        Case "Ranging Signal"
                            Newrow.Item("ModulationIndex") = DSMgmModule.STRParameterToString(OldRow, "ModulationIndex")
                    End Select
                End If
            Catch ex As Exception
                ' A failure before the ExclusionAngle and DutyCycle steps also skips them, since
                ' they share this Try block.
                NewDS_Pars += "Error during DS GENERATION:  INTERFERER TX Parameters"
            End Try
        End If

        If (isVictim) Then
            Try
                ' RXIFIC is written again from OldRow with the same value as at the start, so the
                ' receive checks below read the same flag the transmit section did.
                Newrow.Item("RXIFIC") = DSMgmModule.STRParameterToString(OldRow, "RXIFIC")
                Newrow.Item("NoiseTemp") = DSMgmModule.STRParameterToString(OldRow, "NoiseTemp")
                Newrow.Item("RXFeederLoss") = DSMgmModule.STRParameterToString(OldRow, "RXFeederLoss")
                Newrow.Item("RXMatchedFilter") = DSMgmModule.STRParameterToString(OldRow, "RXMatchedFilter")
                ' MatchedFilterType is copied only when the matched-filter flag just copied reads
                ' true.
                If DSMgmModule.STRParameterToBOOLEAN(Newrow, "RXMatchedFilter") Then
                    Newrow.Item("MatchedFilterType") = DSMgmModule.STRParameterToString(OldRow, "MatchedFilterType")
                End If

                ' Non-IFIC victims get both loop bandwidths and both technical degradations; IFIC
                ' victims get only BWDataLoop.
                If Not DSMgmModule.STRParameterToBOOLEAN(Newrow, "RXIFIC") Then
                    Newrow.Item("BWDataLoop") = DSMgmModule.STRParameterToString(OldRow, "BWDataLoop")
                    Newrow.Item("BWCarrierLoop") = DSMgmModule.STRParameterToString(OldRow, "BWCarrierLoop")
                    Newrow.Item("TechDegCarrierLoop") = DSMgmModule.STRParameterToString(OldRow, "TechDegCarrierLoop")
                    Newrow.Item("TechDegDataLoop") = DSMgmModule.STRParameterToString(OldRow, "TechDegDataLoop")
                    ' The scheme is tested on OldRow, which makes this check independent of
                    ' whether the transmit section reached its ModulationScheme copy. For example,
                    ' a QPSK victim gets SquaringLoss while a Sinewave Subcarrier victim does not.
                    If DSMgmModule.STRParameterToString(OldRow, "ModulationScheme") = "BPSK" _
                        Or DSMgmModule.STRParameterToString(OldRow, "ModulationScheme") = "QPSK" _
                        Or DSMgmModule.STRParameterToString(OldRow, "ModulationScheme") = "8PSK" _
                        Or DSMgmModule.STRParameterToString(OldRow, "ModulationScheme") = "16PSK" Then
                        Newrow.Item("SquaringLoss") = DSMgmModule.STRParameterToString(OldRow, "SquaringLoss")
                    End If
                Else
                    Newrow.Item("BWDataLoop") = DSMgmModule.STRParameterToString(OldRow, "BWDataLoop")
                End If
            Catch ex As Exception
                ' A receive failure appends its message after any victim transmit message already
                ' in the result.
                NewDS_Pars += "Error during DS GENERATION:  VICTIM RX Parameters"
            End Try

        End If

    End Function

End Module
