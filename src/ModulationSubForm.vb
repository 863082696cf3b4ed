''' <summary>
''' Lets the user pick a modulation type and its parameters, shows only the inputs that apply to
''' that type, and derives carrier suppression and telemetry loss in dB from the modulation index.
''' The constructor formats the editors, loads defaults and computes once. Refreshview hides every
''' layout item, reveals the ones for the selected type, rebalances the spacer widths and
''' recomputes. Editing a numeric field recomputes and then validates. Changing the type does not
''' recompute here; it only raises UserInteraction("ChangedModulationType") for the listener.
''' SymbolRate is set from outside and read only for the Spread Spectrum processing gain.
''' </summary>
Public Class ModulationSubForm

    Public Event UserInteraction(StringEvent As String)
    Public SymbolRate As Double = 0

    Sub New()

        ' Questa chiamata è richiesta dalla finestra di progettazione.
        InitializeComponent()
        ' The editors exist only after InitializeComponent, so formats and defaults must be
        ' applied after it.
        initFormat()

    End Sub

    Private Sub initFormat()
        SetFormat(CarrierSupp, "##0.00 dB")
        SetFormat(TMLoss, "##0.00 dB")
        SetFormat(ModulationIndex, "0.00 rad-pk")
        SetFormat(Subcarrier, "#######0.00 kHz")
        SetFormat(ChipRate, "#0.00 Mch/s")
        SetFormat(ProcessingGain, "##0.00 dB")
        SetFormat(DespLoss, "##0.00 dB")
        ' The ranges in these tooltips match the bounds that CheckPars enforces, for example 0 to
        ' Math.PI for the modulation index.
        setTooltip(ModulationIndex, "Modulation index", "=<>=", "0", "3.14 rad/pk")
        setTooltip(Subcarrier, "Subcarrier frequency", ">=", "0 kHz")
        setTooltip(ChipRate, "Chip rate", ">=", "0 Mch/s")
        setTooltip(DespLoss, "Despreading loss", ">=", "0 dB")
        ModulationIndex.Text = 1.47.ToString
        Subcarrier.Text = 262.ToString
        ChipRate.Text = 1000.ToString
        DespLoss.Text = 0.ToString
        ' With BPSK selected, UpdateModulationPars matches no case, so both results stay 0 and
        ' show 0.00 dB.
        ModulationType.SelectedItem = "BPSK"
        UpdateModulationPars()
    End Sub


    ''' <summary>
    ''' When the selection is empty, BPSK is selected, but this call shows no fields for it.
    ''' </summary>
    Public Sub Refreshview()

        Select Case CStr(ModulationType.SelectedItem)
            Case "BPSK", "8PSK", "16PSK", "QPSK", "Carrier Only"
                DisableAll()
            Case "Squarewave Subcarrier", "Sinewave Subcarrier"
                DisableAll()
                LCICarrierSupp.Visibility = Utils.LayoutVisibility.Always
                LCITMLoss.Visibility = Utils.LayoutVisibility.Always
                LCIModulationIndex.Visibility = Utils.LayoutVisibility.Always
                LCISubcarrier.Visibility = Utils.LayoutVisibility.Always
                EmptyBottomLeft.Width = 121
                EmptyBottomRight.Width = 122
                EmptyTopLeft.Width = 121
                EmptyTopRight.Width = 122
            Case "BI-PHASE", "Ranging Signal"
                DisableAll()
                LCICarrierSupp.Visibility = Utils.LayoutVisibility.Always
                LCITMLoss.Visibility = Utils.LayoutVisibility.Always
                LCIModulationIndex.Visibility = Utils.LayoutVisibility.Always
                EmptyBottomLeft.Width = 121
                EmptyBottomRight.Width = 122
                EmptyTopRight.Width = 182
                EmptyTopLeft.Width = 181
            Case "Spread Spectrum"
                DisableAll()
                LCICarrierSupp.Visibility = Utils.LayoutVisibility.Always
                LCITMLoss.Visibility = Utils.LayoutVisibility.Always
                LCIChipRate.Visibility = Utils.LayoutVisibility.Always
                LCIDespLoss.Visibility = Utils.LayoutVisibility.Always
                LCIProcGain.Visibility = Utils.LayoutVisibility.Always
                EmptyBottomLeft.Width = 1
                EmptyBottomRight.Width = 2
                EmptyTopLeft.Width = 181
                EmptyTopRight.Width = 182
            Case ""
                ModulationType.SelectedItem = "BPSK"
        End Select
        UpdateModulationPars()
    End Sub
    ''' <summary>
    ''' The results are negated, so suppression and loss appear as positive dB. For example, with a
    ''' Squarewave Subcarrier and MI 1.47, cos gives about 0.1006, or -19.95 dB, shown as 19.95 dB.
    ''' sin gives about 0.9949, shown as 0.04 dB.
    ''' </summary>
    Private Sub UpdateModulationPars()
        Dim J0, J1, J2 As Double
        Dim AC_carrier As Double = 0
        Dim AC_subcarrier As Double = 0

        Dim MI As Double = TextBoxToDouble(ModulationIndex.Text)


        Select Case CStr(ModulationType.SelectedItem)
            Case "Sinewave Subcarrier"

                BesselValue(MI, J0, J1, J2) 'Compute scaling
                AC_carrier = 20 * Math.Log10(Math.Abs(J0))
                ' With MI 0, J1 is 0 and the log would diverge, so -99 dB serves as a floor.
                If MI = 0 Then
                    AC_subcarrier = -99
                Else
                    ' A 3 dB term is added to the J1 level here.
                    AC_subcarrier = 3 + 20 * Math.Log10(J1)
                End If

            Case "Squarewave Subcarrier"
                ' Moving MI to 0.001 keeps cos and sin nonzero. The subcarrier level then comes
                ' out near 20*log10(0.001), which is -60 dB.
                If MI = 0 Then
                    MI = 0.001
                End If
                AC_carrier = 20 * Math.Log10(Math.Abs(Math.Cos(MI))) '20*Log10(|Cos(MI)|)
                If MI = 0 Then
                    AC_subcarrier = -99
                Else
                    AC_subcarrier = 20 * Math.Log10(Math.Sin(MI))
                End If

            Case "Ranging Signal"

                BesselValue(MI, J0, J1, J2) 'Compute scaling
                AC_carrier = 20 * Math.Log10(Math.Abs(J0))
                If MI = 0 Then
                    AC_subcarrier = -99
                Else
                    AC_subcarrier = 3 + 20 * Math.Log10(J1)
                End If

            Case "BI-PHASE"
                If MI = 0 Then
                    MI = 0.001
                End If
                AC_carrier = 20 * Math.Log10(Math.Abs(Math.Cos(MI))) '20*Log10(|Cos(MI)|)
                If MI = 0 Then
                    AC_subcarrier = -99
                Else
                    AC_subcarrier = 20 * Math.Log10(Math.Sin(MI))
                End If
            Case "Spread Spectrum"
                ' Gain is 10*log10(chip rate in Mch/s divided by SymbolRate in millions) minus the
                ' despreading loss. For example, 1000 Mch/s at 1,000,000 symbols/s gives 30.00 dB.
                ProcessingGain.Text = (10 * Math.Log10(TextBoxToDouble(ChipRate.Text) / (SymbolRate / 1000000)) - TextBoxToDouble(DespLoss.Text)).ToString("###0.00")
                ' These fixed values always display 6.00 dB and 0.00 dB.
                AC_carrier = -6
                AC_subcarrier = 0
        End Select

        CarrierSupp.Text = (-AC_carrier).ToString("##0.00 dB")
        TMLoss.Text = (-AC_subcarrier).ToString("##0.00 dB")


    End Sub

    ''' <summary>
    ''' Every type case calls this first, so only the items that case sets afterwards stay visible.
    ''' </summary>
    Private Sub DisableAll()
        LCICarrierSupp.Visibility = Utils.LayoutVisibility.Never
        LCITMLoss.Visibility = Utils.LayoutVisibility.Never
        LCIModulationIndex.Visibility = Utils.LayoutVisibility.Never
        LCISubcarrier.Visibility = Utils.LayoutVisibility.Never
        LCIChipRate.Visibility = Utils.LayoutVisibility.Never
        LCIDespLoss.Visibility = Utils.LayoutVisibility.Never
        LCIProcGain.Visibility = Utils.LayoutVisibility.Never
    End Sub

    Private Sub ModulationType_SelectedValueChanged(sender As Object, e As EventArgs) Handles ModulationType.SelectedValueChanged
        RaiseEvent UserInteraction("ChangedModulationType")
    End Sub

    ''' <summary>
    ''' All four numeric editors share this handler. Results are recomputed before validation, so
    ''' they update even when an input is out of range.
    ''' </summary>
    Private Sub text_EditValueChanged(sender As Object, e As EventArgs) Handles ModulationIndex.EditValueChanged, ChipRate.EditValueChanged, DespLoss.EditValueChanged, Subcarrier.EditValueChanged
        UpdateModulationPars()
        CheckPars()
    End Sub

    ''' <summary>
    ''' Every check runs even after one fails. The result is True only when all four pass.
    ''' </summary>
    Private Function CheckPars() As Boolean
        CheckPars = True

        If checkTextEditValue(ModulationIndex, "=<>=", 0, Math.PI) = False Then
            CheckPars = False
        End If

        If checkTextEditValue(Subcarrier, ">=", 0) = False Then
            CheckPars = False
        End If
        If checkTextEditValue(ChipRate, ">=", 0) = False Then
            CheckPars = False
        End If
        If checkTextEditValue(DespLoss, ">=", 0) = False Then
            CheckPars = False
        End If

    End Function

End Class
