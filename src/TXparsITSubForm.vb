' A DevExpress sub-form that holds a transmitter's settings (power, frequency, symbol rate,
' attenuation, polarisation loss and duty cycle) and three on/off options: Butterworth filter,
' VcmAcm and exclusion cone. Each option has a Boolean flag and its own dialog form. The
' constructor sets display formats, default values and tooltips. Init then enables controls by
' player type and calls RefreshButton, which repaints the option buttons from the flags. Edits to
' symbol rate and frequency are passed to the owner through UserInteraction as "UpdateTXPower" and
' "FrequencyUpdate".
Imports DevExpress

Public Class TXparsITSubForm
    ''' <summary>
    ''' Each dialog is created once with this form and opened again on every click, so any values
    ''' entered in it carry over from one opening to the next.
    ''' </summary>
    Public VcmAcmObj As New VcmAcmForm 'Add modelcod 11/09/2019
    Public ButterWorthObj As New ButterworthFilterForm 'Add modelcod 11/09/2019
    Public ExclusionConeObj As New ExclusionConeForm 'Add modelcod 11/09/2019
    ''' <summary>
    ''' These flags are public, but the button colours change only when RefreshButton or one of the
    ''' Refresh methods runs.
    ''' </summary>
    Public ButterworthFilter As Boolean = False
    Public VcmAcm As Boolean = False
    Public ExclusionCone As Boolean = False
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        initFormat()
    End Sub
    ''' <summary>
    ''' This event contains the string of the user interaction
    ''' </summary>
    ''' <param name="StringEvent"></param>
    Public Event UserInteraction(ByVal StringEvent As String)
    ''' <summary>
    ''' A PlayerType not listed in either Case changes no control, and only RefreshButton runs.
    ''' </summary>
    Public Sub Init(ByVal PlayerType As String)
        Select Case PlayerType
            Case "SAT", "EXT", "ES", "GSO" 'Add "GSO" 13/08/2019 'Add SAT and EXT 11/06/2020

                VcmAcmButton.Enabled = True
                ExclusionButton.Enabled = True

                ' Within this Case, the exclusion cone dialog gets setLink(False) for "ES" and
                ' setLink(True) for the other three types.
                If PlayerType = "ES" Then
                    ExclusionConeObj.setLink(False)
                ElseIf PlayerType = "SAT" Or PlayerType = "EXT" Or PlayerType = "GSO" Then
                    ExclusionConeObj.setLink(True)
                End If

                LCIDutyCycle.Enabled = True
                TransmVisible.Enabled = True
            Case "FS", "MOBILE", "HAPS", "EESS"
                VcmAcmButton.Enabled = False
                ExclusionButton.Enabled = False
                ' The label is reset here because RefreshExclusionButton skips a disabled button,
                ' so it would otherwise keep a label set earlier by getLabel.
                ExclusionButton.Text = "EXCLUSION" & ControlChars.CrLf & "CONE"
                LCIDutyCycle.Enabled = False
                ' LCIDutyCycle is disabled on the line before, so DutyCycleValue_EditValueChanged
                ' exits early and does not recolour the field for this reset to 100.
                DutyCycleValue.Text = "100"
                TransmVisible.Enabled = False
        End Select
        ' This runs after the Enabled states are set, because the VcmAcm and exclusion refreshes
        ' act only on enabled buttons.
        RefreshButton()
    End Sub
    Private Sub initFormat()
        'TextEdit Format
        SetFormat(TXPower, "##0.000 dBW")
        SetFormat(Frequency, "##0.000000 GHz")
        SetFormat(SymbolRate, "#######0.00 ks/s")
        SetFormat(AddAttenuation, "##0.00 dB")
        SetFormat(PolarizationLoss, "##0.00 dB")
        SetFormat(DutyCycleValue, "##0")

        'InitValues
        TXPower.Text = 10.ToString()
        ' Frequency starts at 8, shown as GHz by the format set above.
        Frequency.Text = 8.ToString()
        SymbolRate.Text = 10.ToString()
        AddAttenuation.Text = 0.ToString()
        PolarizationLoss.Text = 0.ToString()
        TransmVisible.Checked = True
        DutyCycleValue.Text = 100.ToString()

        ' These tooltips state the same limits that CheckPars and DutyCycleValue_EditValueChanged
        ' test.
        setTooltip(Frequency, "Frequency", ">", "0 GHz")
        setTooltip(SymbolRate, "Symbol rate", ">", "0 ksym/s")
        setTooltip(AddAttenuation, "Attenuation", ">=", "0 dB")
        setTooltip(PolarizationLoss, "Polarisation loss", ">=", "0 dB")
        setTooltip(DutyCycleValue, "Duty Cycle", "<>=", "0", "100 %")
    End Sub
    Private Sub Various_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Frequency.EditValueChanged, PolarizationLoss.EditValueChanged, AddAttenuation.EditValueChanged, SymbolRate.EditValueChanged
        ' The Boolean result of CheckPars is not used by this handler.
        CheckPars()
    End Sub
    ''' <summary>
    ''' All four checks run even after one fails, so every control is tested. The result is True
    ''' only if all pass. For example, Frequency 0 fails "&gt;" 0 and gives False, while
    ''' AddAttenuation 0 passes "&gt;=" 0.
    ''' </summary>
    Private Function CheckPars() As Boolean
        Dim correctPars As Boolean = True

        If checkTextEditValue(Frequency, ">", 0) = False Then correctPars = False
        If checkTextEditValue(SymbolRate, ">", 0) = False Then correctPars = False
        If checkTextEditValue(AddAttenuation, ">=", 0) = False Then correctPars = False
        If checkTextEditValue(PolarizationLoss, ">=", 0) = False Then correctPars = False

        Return correctPars
    End Function
    ''' <summary>
    ''' True makes the SymbolRate field a bandwidth in kHz and locks TX power, the Butterworth
    ''' button and the VcmAcm button. False restores them, which enables VcmAcmButton even for
    ''' player types that Init disabled. Button colours are not repainted here.
    ''' </summary>
    Public Sub setIFICmode(ByVal ificFlag As Boolean)
        If ificFlag = False Then
            LCISymbolRate.Text = "Symbol Rate [ks/s]"
            SetFormat(SymbolRate, "#######0.00 ks/s")

            TXPower.Properties.ReadOnly = False
            TXPower.Enabled = True
            TXButterworth.Enabled = True
            VcmAcmButton.Enabled = True
        Else
            LCISymbolRate.Text = "Bandwidth [kHz]"
            SetFormat(SymbolRate, "#######0.00 kHz")
            TXPower.Properties.ReadOnly = True
            TXPower.Enabled = False
            TXButterworth.Enabled = False
            VcmAcmButton.Enabled = False
        End If
    End Sub
    Private Sub TransmVisible_CheckedChanged(sender As Object, e As EventArgs) Handles TransmVisible.CheckedChanged
        RefreshTransmButton()
    End Sub
    Private Sub SymbolRate_EditValueChanged(sender As Object, e As EventArgs) Handles SymbolRate.EditValueChanged
        RaiseEvent UserInteraction("UpdateTXPower")
    End Sub
    ''' <summary>
    ''' Despite its name, this runs on every edit value change of Frequency.
    ''' Various_EditValueChanged also handles that same event.
    ''' </summary>
    Private Sub Frequency_Leave(sender As Object, e As EventArgs) Handles Frequency.EditValueChanged
        RaiseEvent UserInteraction("FrequencyUpdate")
    End Sub
    Public Sub RefreshButton()
        RefreshButterworthButton()
        RefreshVcmAcmButton()
        RefreshExclusionButton()
        RefreshTransmButton()
    End Sub
    ''' <summary>
    ''' While TransmVisible is disabled, the label always reads continuous transmission, whatever
    ''' its Checked state.
    ''' </summary>
    Private Sub RefreshTransmButton()
        If TransmVisible.Enabled = True Then
            If TransmVisible.Checked = True Then
                TransmVisible.Text = "TRANSMISSION" & ControlChars.CrLf & "DURING VISIBILITY"
            Else
                TransmVisible.Text = "CONTINUOUS" & ControlChars.CrLf & "TRANSMISSION"
            End If
        Else
            TransmVisible.Text = "CONTINUOUS" & ControlChars.CrLf & "TRANSMISSION"
        End If
    End Sub

    'Add RefreshButterworthButton 11/09/2019
    Private Sub RefreshButterworthButton()
        If ButterworthFilter = True Then
            TXButterworth.Appearance.BackColor = Color.DarkGreen
        Else
            TXButterworth.Appearance.BackColor = Color.DarkRed
        End If
    End Sub
    'Add RefreshVcmAcmButton 11/09/2019
    Private Sub RefreshVcmAcmButton()
        ' A disabled button keeps whatever colour it last had.
        If VcmAcmButton.Enabled = True Then
            If VcmAcm = True Then
                VcmAcmButton.Appearance.BackColor = Color.DarkGreen
            Else
                VcmAcmButton.Appearance.BackColor = Color.DarkRed
            End If
        End If
    End Sub

    'Add RefreshExclusionButton 11/09/2019
    Private Sub RefreshExclusionButton()
        If ExclusionButton.Enabled = True Then
            ' The label text comes from the dialog and depends on the current flag.
            ExclusionButton.Text = ExclusionConeObj.getLabel(ExclusionCone)
            If ExclusionCone = True Then
                ExclusionButton.Appearance.BackColor = Color.DarkGreen
            Else
                ExclusionButton.Appearance.BackColor = Color.DarkRed
            End If
        End If
    End Sub
    'Add TXButterworth_Click 11/09/2019
    Private Sub TXButterworth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXButterworth.Click
        Dim result As DialogResult

        ' When the option is on, a click turns it off without opening a dialog. When it is off,
        ' the dialog must return Yes to turn it on; any other result leaves it off.
        If ButterworthFilter = True Then
            ButterworthFilter = False
            RefreshButterworthButton()
        Else
            ButterWorthObj.ShowDialog()
            ' After ShowDialog returns, the form's DialogResult property holds the same result
            ' that the call returned.
            result = ButterWorthObj.DialogResult
            If result = DialogResult.Yes Then
                ButterworthFilter = True
                RefreshButterworthButton()
            End If
        End If
    End Sub

    'Add VcmAcmButton_Click 11/09/2019
    Private Sub VcmAcmButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VcmAcmButton.Click
        Dim result As DialogResult

        If VcmAcm = True Then
            VcmAcm = False
            RefreshVcmAcmButton()
        Else
            VcmAcmObj.ShowDialog()

            result = VcmAcmObj.DialogResult
            If result = DialogResult.Yes Then
                ' UpdateValues is called only when the dialog is accepted, before the flag is set.
                VcmAcmObj.UpdateValues()
                VcmAcm = True
                RefreshVcmAcmButton()
            End If
        End If
    End Sub

    'Add ExclusionButton_Click 11/09/2019
    Private Sub ExclusionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExclusionButton.Click
        Dim result As DialogResult

        If ExclusionCone = True Then
            ExclusionCone = False
            RefreshExclusionButton()
        Else
            ExclusionConeObj.ShowDialog()

            result = ExclusionConeObj.DialogResult
            If result = DialogResult.Yes Then
                ExclusionCone = True
                RefreshExclusionButton()
            End If
        End If
    End Sub
    Private Sub DutyCycleValue_EditValueChanged(sender As Object, e As EventArgs) Handles DutyCycleValue.EditValueChanged
        ' The handler exits when the duty-cycle item is disabled or the value falls outside 0 to
        ' 100. In that case the previous colours stay.
        If LCIDutyCycle.Enabled = False OrElse Not checkTextEditValue(DutyCycleValue, "<>=", 0, 100) Then Exit Sub

        ' For example, 50 gets a LemonChiffon background and 100 gets white. The normal and
        ' focused appearances are both set so the colour holds while the user edits.
        If getDBLfromTEXT(DutyCycleValue.Text) < 100 Then
            DutyCycleValue.Properties.Appearance.BackColor = Color.LemonChiffon

            DutyCycleValue.Properties.AppearanceFocused.BackColor = Color.LemonChiffon

            DutyCycleValue.Properties.Appearance.BorderColor = Color.SlateGray
            DutyCycleValue.Properties.AppearanceFocused.BorderColor = Color.SlateGray

            DutyCycleValue.Properties.Appearance.ForeColor = Color.Black
            DutyCycleValue.Properties.AppearanceFocused.ForeColor = Color.Black
            'Add DutyCycle 11/09/2019
        Else
            DutyCycleValue.Properties.Appearance.BackColor = Color.White

            DutyCycleValue.Properties.AppearanceFocused.BackColor = Color.White

            DutyCycleValue.Properties.Appearance.BorderColor = Color.SlateGray
            DutyCycleValue.Properties.AppearanceFocused.BorderColor = Color.SlateGray

            DutyCycleValue.Properties.Appearance.ForeColor = Color.Black
            DutyCycleValue.Properties.AppearanceFocused.ForeColor = Color.Black
        End If
    End Sub
End Class
