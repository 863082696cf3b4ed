''' <summary>
''' A modulation settings panel: the user picks a modulation type, only the input rows that type
''' needs are shown, and carrier suppression and modulation loss are computed from the modulation
''' index. User actions reach the host only through UserInteraction, as string codes. RefreshView
''' applies the selected type: it hides every optional row with DisableAll, shows the rows for that
''' type, records LastModulation and then recomputes the levels with UpdateModulationPars. Choosing
''' "Interference Power Density" opens a separate PowerDensityObj form. Its Accept and Cancel
''' buttons are handled here through WithEvents fields, and they either return the panel to BPSK or
''' restore the previous type.
''' </summary>
Public Class ModulationSubForm2
    Private Initialized As Boolean = False
    ''' <summary>
    ''' The string codes raised here are "ChangedModulationType", "gotoIFIC", "InterferenceDensity"
    ''' and "UpdateITPowerDensity", and the host tells them apart by their text.
    ''' </summary>
    Public Event UserInteraction(StringEvent As String)

    Public RemnantCarrier As Double = -30.0

    Public PowerDensityObj As New InterferencePowerDensitySubForm
    ''' <summary>
    ''' Holds the last type that RefreshView applied. The power density case does not update it, so
    ''' cancelling that form can restore the earlier type.
    ''' </summary>
    Private LastModulation As String

    ''' <summary>
    ''' Field initializers run in declaration order, so PowerDensityObj must be declared above these
    ''' two fields, or its buttons would not exist yet when they are read.
    ''' </summary>
    Public WithEvents IntPowerDensityAccept As DevExpress.XtraEditors.SimpleButton = PowerDensityObj.AcceptData

    Public WithEvents IntPowerDensityCancel As DevExpress.XtraEditors.SimpleButton = PowerDensityObj.CancelBtn

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Runs after InitializeComponent because it sets formats and values on controls that the
        ' designer creates.
        initFormat()

    End Sub

    ''' <summary>
    ''' Sets display masks and range tooltips, fills in default inputs, selects BPSK and computes
    ''' the first levels. BPSK falls into Case Else in UpdateModulationPars, so both levels start at
    ''' zero.
    ''' </summary>
    Private Sub initFormat()
        setFormat(Me.CarrierSupp, "##0.00 dB")
        setFormat(Me.TMLoss, "##0.00 dB")

        setFormat(Me.ModulationIndex, "0.00 rad-pk")
        setFormat(Me.Subcarrier, "#######0.00 kHz")

        setFormat(Me.ChipRate, "#0.00 Mch/s")
        setFormat(Me.InfoRate, "#######0.00 ks/s")
        setFormat(Me.ProcessingGain, "##0.00 dB")
        setFormat(Me.DespLoss, "##0.00 dB")
        setFormat(Me.Leakage, "##0.00 dB")

        setFormat(Me.ToneLevelIFMS, "##0.00 dB")
        setFormat(Me.CodeLevelIFMS, "##0.00 dB")


        ' These tooltip ranges describe the same limits that CheckPars enforces, such as 0 to pi
        ' rad for the modulation index and at most 0 dB for leakage.
        setTooltip(Me.ModulationIndex, "Modulation index", "=<>=", "0", "3.14 rad/pk")
        setTooltip(Me.Subcarrier, "Subcarrier frequency", ">=", "0 kHz")

        setTooltip(Me.ChipRate, "Chip rate", ">=", "0 Mch/s")
        setTooltip(Me.InfoRate, "Info rate", ">=", "0 ksym/s")
        setTooltip(Me.DespLoss, "Despreading loss", ">=", "0 dB")

        setTooltip(Me.Leakage, "Leakage", "<=", "0 dB")

        Me.ModulationIndex.Text = (1.47).ToString
        Me.Subcarrier.Text = (262).ToString
        Me.ChipRate.Text = (1000).ToString
        Me.InfoRate.Text = (2000).ToString

        Me.ModulationType.SelectedItem = "BPSK"
        Me.Leakage.Text = (-30).ToString
        UpdateModulationPars()
    End Sub

    ''' <summary>
    ''' Only notifies the host. The layout is not changed here, and rows change only when
    ''' RefreshView runs.
    ''' </summary>
    Private Sub ModulationType_SelectedValueChanged(sender As Object, e As EventArgs) Handles ModulationType.SelectedValueChanged

        RaiseEvent UserInteraction("ChangedModulationType")

    End Sub

    ''' <summary>
    ''' Each branch that shows rows calls DisableAll first, so only the rows listed in that branch
    ''' remain visible. The spacer widths are set to keep the visible rows placed together.
    ''' </summary>
    Public Sub RefreshView()

        ' CStr of an empty selection gives Nothing, and Visual Basic compares Nothing as equal to
        ' "", so no selection reaches the "" branch.
        Select Case CStr(Me.ModulationType.SelectedItem)
            Case "BPSK", "QPSK", "8PSK", "16PSK"

                DisableAll()
                Me.LCILeakage.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.EmptyBottomLeft.Width = 166
                Me.EmptyBottomRight.Width = 166

                LastModulation = Me.ModulationType.SelectedItem

            Case "Carrier Only"
                DisableAll()


                LastModulation = Me.ModulationType.SelectedItem

            Case "Squarewave Subcarrier", "Sinewave Subcarrier"
                DisableAll()

                Me.LCICarrierSupp.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCITMLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCIModulationIndex.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCISubcarrier.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.EmptyBottomLeft.Width = 111
                Me.EmptyBottomRight.Width = 111
                Me.EmptyTopLeft.Width = 111
                Me.EmptyTopRight.Width = 111

                LastModulation = Me.ModulationType.SelectedItem

            Case "BI-PHASE", "Ranging Signal"
                DisableAll()

                Me.LCICarrierSupp.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCITMLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCIModulationIndex.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.EmptyBottomLeft.Width = 111
                Me.EmptyBottomRight.Width = 111
                Me.EmptyTopLeft.Width = 166
                Me.EmptyTopRight.Width = 166


                LastModulation = Me.ModulationType.SelectedItem

            Case "Spread Spectrum"
                DisableAll()

                Me.LCICarrierSupp.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCITMLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCIChipRate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCIInfoRate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCIDespLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCIProcGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.EmptyBottomLeft.Width = 1
                Me.EmptyBottomRight.Width = 1
                Me.EmptyTopLeft.Width = 111
                Me.EmptyTopRight.Width = 111


                LastModulation = Me.ModulationType.SelectedItem

            ' With no type selected, the panel falls back to BPSK and records BPSK as the type to
            ' restore.
            Case "" ' Default
                Me.ModulationType.SelectedItem = "BPSK"
                LastModulation = "BPSK"

            Case "Hybrid Ranging Signal"
                DisableAll()

                Me.LCICarrierSupp.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCITMLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCGIFMS.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCIModulationIndex.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.LCISubcarrier.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                ' Hybrid ranging reuses the subcarrier and modulation loss rows under new labels.
                ' DisableAll puts the default labels back on the next refresh.
                Me.LCISubcarrier.Text = "Tone Freq. [kHz]"
                Me.EmptyTopLeft.Width = 111
                Me.EmptyTopRight.Width = 111

                Me.LCITMLoss.Text = "RNG mod. Loss"

                LastModulation = Me.ModulationType.SelectedItem
            ' LastModulation is left unchanged here, so Cancel in the power density form can
            ' return to the type used before.
            Case "Interference Power Density"

                Me.PowerDensityObj.Show()

            Case Else

        End Select

        UpdateModulationPars()

    End Sub

    ''' <summary>
    ''' Reads the modulation index in radians and computes CarrierLevel and DataLevel in dB, which
    ''' are shown negated as carrier suppression and modulation loss. Types without a branch leave
    ''' both at 0. Example for a squarewave subcarrier with index 1.47: cos(1.47) is 0.1006, so
    ''' CarrierLevel is -19.95 dB; sin(1.47) is 0.9950, so DataLevel is -0.04 dB. The panel then
    ''' shows 19.95 dB and 0.04 dB.
    ''' </summary>
    Private Sub UpdateModulationPars()

        Dim Bessel0 As Double
        Dim Bessel1 As Double
        Dim Bessel2 As Double
        Dim CarrierLevel As Double = 0.0
        Dim DataLevel As Double = 0.0
        Dim ToneLevel As Double = 0.0
        Dim CodeLevel As Double = 0.0
        Dim ModIndex As Double = 0.0
        Dim ToneModIndex As Double = 0.0

        ModIndex = TextBoxToDouble(Me.ModulationIndex.Text)

        Select Case CType(Me.ModulationType.SelectedItem, String)

            Case "Sinewave Subcarrier"

                SpectrumComputationModule.BesselValue(ModIndex, Bessel0, Bessel1, Bessel2)

                CarrierLevel = 20 * Math.Log10(Math.Abs(Bessel0))
                ' At index 0, J1 is zero and Log10(0) would give negative infinity, so -99 dB is
                ' used as a floor. The sinewave and ranging formulas add 3 dB to the J1 term.
                If ModIndex = 0 Then
                    DataLevel = -99
                Else
                    DataLevel = 3 + 20 * Math.Log10(Bessel1)
                End If

            Case "Squarewave Subcarrier"

                CarrierLevel = 20 * Math.Log10(Math.Abs(Math.Cos(ModIndex)))
                If ModIndex = 0 Then
                    DataLevel = -99
                Else
                    DataLevel = 20 * Math.Log10(Math.Sin(ModIndex))
                End If

            Case "Ranging Signal"

                SpectrumComputationModule.BesselValue(ModIndex, Bessel0, Bessel1, Bessel2)

                CarrierLevel = 20 * Math.Log10(Math.Abs(Bessel0))
                If ModIndex = 0 Then
                    DataLevel = -99
                Else
                    DataLevel = 3 + 20 * Math.Log10(Bessel1)
                End If

            Case "BI-PHASE"

                ' The index is raised to 0.001 before the zero test, so this branch gets a finite
                ' value: sin(0.001) is about 0.001, which gives a data level near -60 dB.
                If ModIndex = 0 Then
                    ModIndex = 0.001
                End If

                CarrierLevel = 20 * Math.Log10(Math.Abs(Math.Cos(ModIndex)))
                If ModIndex = 0 Then
                    DataLevel = -99
                Else
                    DataLevel = 20 * Math.Log10(Math.Sin(ModIndex))
                End If

            Case "Hybrid Ranging Signal"

                ' The tone index comes from whichever of the three check buttons is checked (0,
                ' 22.5 or 45 degrees). If none is checked, it stays 0.
                If Me.Mod0.Checked Then
                    ToneModIndex = 0
                End If
                If Me.Mod225.Checked Then
                    ToneModIndex = 22.5 * Math.PI / 180.0
                End If

                If Me.Mod45.Checked Then
                    ToneModIndex = 45.0 * Math.PI / 180.0
                End If

                SpectrumComputationModule.BesselValue(ModIndex, Bessel0, Bessel1, Bessel2)

                CarrierLevel = 20 * Math.Log10(Math.Abs(Bessel0))
                If ModIndex = 0 Then
                    DataLevel = -99
                Else
                    DataLevel = 3 + 20 * Math.Log10(Bessel1)
                End If

                ' A tone index of 0 would make sin² zero and the code level infinite, so it is
                ' raised to 0.001 first. That puts the code level about 60 dB below DataLevel.
                If ToneModIndex = 0 Then
                    ToneModIndex = 0.001
                End If

                ' Splits the data power between tone and code as cos² and sin². At 45 degrees both
                ' are 0.5, so each level is DataLevel minus 3.01 dB.
                ToneLevel = 10 * Math.Log10((Math.Cos(ToneModIndex)) ^ 2) + DataLevel
                CodeLevel = 10 * Math.Log10((Math.Sin(ToneModIndex)) ^ 2) + DataLevel

                ' Only hybrid ranging writes these two fields, so they keep their old text under
                ' the other types.
                Me.CodeLevelIFMS.Text = CodeLevel.ToString("##0.00 dB")
                Me.ToneLevelIFMS.Text = ToneLevel.ToString("##0.00 dB")

            Case Else


        End Select

        ' The levels are zero or below, so negating them shows suppression and loss as positive
        ' dB.
        Me.CarrierSupp.Text = (-CarrierLevel).ToString("##0.00 dB")
        Me.TMLoss.Text = (-DataLevel).ToString("##0.00 dB")

    End Sub

    ''' <summary>
    ''' Hides every optional row, including the IFMS group and leakage, and restores the default
    ''' labels that hybrid ranging changes.
    ''' </summary>
    Private Sub DisableAll()
        Me.LCICarrierSupp.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LCITMLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LCIModulationIndex.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LCISubcarrier.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LCIChipRate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LCIInfoRate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LCIDespLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LCIProcGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LCGIFMS.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LCILeakage.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LCISubcarrier.Text = "Subcarrier Freq. [kHz]"
        Me.LCITMLoss.Text = "TM mod. Loss"

    End Sub

    Private Sub IficButton_Click(sender As Object, e As EventArgs) Handles IficButton.Click

        RaiseEvent UserInteraction("gotoIFIC")

    End Sub

    ''' <summary>
    ''' Keeps the three tone index buttons exclusive. Checking one unchecks the other two and
    ''' disables itself, so clicking it again cannot leave no button checked. Unchecking the others
    ''' fires this handler again, but those calls do nothing because Checked is False there. Levels
    ''' are recomputed only when a button becomes checked.
    ''' </summary>
    Private Sub Mod_CheckedChanged(sender As Object, e As EventArgs) Handles Mod225.CheckedChanged, Mod0.CheckedChanged, Mod45.CheckedChanged
        Dim CurrButton As DevExpress.XtraEditors.CheckButton
        CurrButton = CType(sender, DevExpress.XtraEditors.CheckButton)

        Select Case CurrButton.Name
            Case "Mod225"
                If Me.Mod225.Checked Then
                    Me.Mod0.Checked = False
                    Me.Mod45.Checked = False
                    Me.Mod225.Enabled = False
                    Me.Mod0.Enabled = True
                    Me.Mod45.Enabled = True
                    Me.UpdateModulationPars()
                End If
            Case "Mod0"
                If Me.Mod0.Checked Then
                    Me.Mod225.Checked = False
                    Me.Mod45.Checked = False
                    Me.Mod0.Enabled = False
                    Me.Mod225.Enabled = True
                    Me.Mod45.Enabled = True
                    Me.UpdateModulationPars()
                End If
            Case "Mod45"
                If Me.Mod45.Checked Then
                    Me.Mod225.Checked = False
                    Me.Mod0.Checked = False
                    Me.Mod45.Enabled = False
                    Me.Mod225.Enabled = True
                    Me.Mod0.Enabled = True
                    Me.UpdateModulationPars()
                End If
            Case Else
        End Select


    End Sub

    ''' <summary>
    ''' ModulationIndex also triggers text_EditValueChanged, so a change to the index both
    ''' recomputes the levels and validates all fields.
    ''' </summary>
    Private Sub ModulationIndex_EditValueChanged(sender As Object, e As EventArgs) Handles ModulationIndex.EditValueChanged

        UpdateModulationPars()

    End Sub

    ''' <summary>
    ''' Hides the form and resets the panel to BPSK, then raises the two power density events in
    ''' this order.
    ''' </summary>
    Sub PDAccept(ByVal sender As Object, ByVal e As System.EventArgs) Handles IntPowerDensityAccept.Click
        PowerDensityObj.Hide()
        Me.ModulationType.SelectedItem = "BPSK"
        RaiseEvent UserInteraction("InterferenceDensity")
        RaiseEvent UserInteraction("UpdateITPowerDensity")
    End Sub

    ''' <summary>
    ''' Cancel restores the type that was in use before the power density form opened.
    ''' </summary>
    Sub PDClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles IntPowerDensityCancel.Click
        PowerDensityObj.Hide()
        Me.ModulationType.SelectedItem = LastModulation
    End Sub

    ''' <summary>
    ''' Any edit to one of these fields runs validation on all of them.
    ''' </summary>
    Private Sub text_EditValueChanged(sender As Object, e As EventArgs) Handles DespLoss.EditValueChanged, Leakage.EditValueChanged, Subcarrier.EditValueChanged, InfoRate.EditValueChanged, ChipRate.EditValueChanged, ModulationIndex.EditValueChanged

        CheckPars()

    End Sub

    ''' <summary>
    ''' Every check runs without stopping at the first failure, so all fields are checked on each
    ''' call. The result is False if any single check fails.
    ''' </summary>
    Private Function CheckPars() As Boolean

        CheckPars = True

        ' "=<>=" is used with a lower and an upper bound, here 0 and pi. The other checks pass a
        ' single limit.
        If Not checkTextEditValue(Me.ModulationIndex, "=<>=", 0, Math.PI) Then CheckPars = False

        If Not checkTextEditValue(Me.Subcarrier, ">=", 0) Then CheckPars = False

        If Not checkTextEditValue(Me.ChipRate, ">=", 0) Then CheckPars = False
        If Not checkTextEditValue(Me.InfoRate, ">=", 0) Then CheckPars = False
        If Not checkTextEditValue(Me.DespLoss, ">=", 0) Then CheckPars = False

        ' Leakage is the only value given an upper limit: it must be 0 dB or less.
        If Not checkTextEditValue(Me.Leakage, "<=", 0) Then CheckPars = False

    End Function

End Class
