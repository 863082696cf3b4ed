' Collects transmitter parameters in DevExpress edit fields, sets their display formats, default
' values and tooltips, and checks their ranges as the user edits them. Three Boolean flags hold
' the on/off state of the Butterworth filter, VCM/ACM and exclusion cone options, and each has a
' button and a dialog form. Clicking a button whose option is on switches it off. Clicking one
' that is off opens its dialog and switches it on only if the dialog returns Yes. The Refresh
' methods then paint the button green or red from its flag, and edits to frequency or symbol rate
' are passed to the owner through UserInteraction.
Imports DevExpress.XtraEditors

Public Class TXParsSubForm

    'Instanza forms VCMACM e ButterworthFilter
    Public VcmAcmObj As VcmAcmForm = New VcmAcmForm
    Public ButterWorthObj As ButterworthFilterForm = New ButterworthFilterForm
    Public ExclusionConeObj As ExclusionConeForm = New ExclusionConeForm
    ''' <summary>
    ''' These flags are public, so an owner can set them and then call RefreshButton to bring the
    ''' button colours in line.
    ''' </summary>
    Public ButterworthFilter As Boolean = False
    Public VcmAcm As Boolean = False
    Public ExclusionCone As Boolean = False

    ''' <summary>
    ''' Raised with the tag "SymbolRateUpdate" or "FrequencyUpdate", so one handler in the owner can
    ''' tell the two edits apart.
    ''' </summary>
    Public Event UserInteraction(ByVal StringEvent As String)

    'Inizializzazione delle variabili
    Public Sub New()
        InitializeComponent()
        initFormat()

        VcmAcmButton.Enabled = True
        ExclusionButton.Enabled = True

    End Sub
    ''' <summary>
    ''' The match is exact and case-sensitive, so any type other than the four listed leaves the
    ''' exclusion cone link as it was. The buttons are still repainted.
    ''' </summary>
    Public Sub Init(ByVal TXPlayerType As String)
        'Abilito/disabilito exclusion cone
        If TXPlayerType = "ES" Then
            ExclusionConeObj.setLink(False)
        ElseIf TXPlayerType = "SAT" Or TXPlayerType = "EXT" Or TXPlayerType = "GSO" Then
            ExclusionConeObj.setLink(True)
        End If
        'Refresh button
        RefreshButton()
    End Sub
    Private Sub initFormat()

        SetFormat(TXPower, "##0.000 dBW")
        SetFormat(Frequency, "##0.000000 GHz")
        SetFormat(SymbolRate, "#######0.00 ks/s")
        SetFormat(AddAttenuation, "##0.00 dB")
        SetFormat(PolarizationLoss, "##0.00 dB")
        SetFormat(FeederLoss, "##0.00 dB")
        SetFormat(DutyCycleValue, "##0")

        ' The defaults are set as text after the formats, so the fields start at 10 dBW, 8 GHz, 10
        ' ks/s, zero losses and a 100 duty cycle.
        TXPower.Text = (10).ToString
        Frequency.Text = (8).ToString
        SymbolRate.Text = (10).ToString
        AddAttenuation.Text = (0).ToString
        PolarizationLoss.Text = (0).ToString
        FeederLoss.Text = (0).ToString
        TransmVisible.Checked = True
        DutyCycleValue.Text = (100).ToString

        setTooltip(Frequency, "Frequency", ">", "0 GHz")
        setTooltip(SymbolRate, "Symbol rate", ">", "0 ksym/s")
        setTooltip(AddAttenuation, "Attenuation", ">=", "0 dB")
        setTooltip(PolarizationLoss, "Polarisation loss", ">=", "0 dB")
        setTooltip(FeederLoss, "Feeder loss", ">=", "0 dB")
        ' The duty cycle tooltip passes two bounds, 0 and 100, with the "<>=" operator.
        setTooltip(DutyCycleValue, "Duty Cycle", "<>=", "0", "100 %")

    End Sub

    'Controlli
    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles Frequency.EditValueChanged, SymbolRate.EditValueChanged, AddAttenuation.EditValueChanged, PolarizationLoss.EditValueChanged, FeederLoss.EditValueChanged
        ' The validation runs again each time any of these five fields changes.
        CheckPars()
    End Sub
    ' Controllo input TX (verifica correttezza input)
    Private Function CheckPars() As Boolean

        ' Each check runs even after an earlier one fails, so all five fields are evaluated. The
        ' result is True only if every one passes. TX power and duty cycle are not checked here.
        CheckPars = True

        If Not checkTextEditValue(Frequency, ">", 0) Then
            CheckPars = False
        End If

        If Not checkTextEditValue(SymbolRate, ">", 0) Then
            CheckPars = False
        End If

        If Not checkTextEditValue(AddAttenuation, ">=", 0) Then
            CheckPars = False
        End If

        If Not checkTextEditValue(PolarizationLoss, ">=", 0) Then
            CheckPars = False
        End If

        If Not checkTextEditValue(FeederLoss, ">=", 0) Then
            CheckPars = False
        End If

    End Function
    Public Sub setIFICmode(ByVal ificFlag As Boolean)

        If Not ificFlag Then
            'Parametri vanno bene non devo fare nulla
            'Però il simbol rate ritorna alla possibilità di essere modificato
            LCISymbolRate.Text = "Sym. Rate [ks/s]"
            ' Turning IFIC mode off gives the field back its ks/s label and format and unlocks the
            ' power, filter and VCM/ACM controls.
            SetFormat(SymbolRate, "#######0.00 ks/s")
            'Accendo la potenza TX
            TXPower.Properties.ReadOnly = False
            TXPower.Enabled = True
            TXButterworth.Enabled = True
            VcmAcmButton.Enabled = True
            ' The repaint must come after the button is re-enabled, because RefreshVcmAcmButton
            ' skips a disabled button.
            RefreshVcmAcmButton()
        Else
            'Parametri vanno bene non devo fare nulla
            'Però il simbol rate diventa non modificabile
            LCISymbolRate.Text = "Bandwidth [kHz]"
            ' The same field now holds a bandwidth in kHz. The VcmAcm and ButterworthFilter flags
            ' are not cleared, only their buttons are disabled.
            SetFormat(SymbolRate, "#######0.00 kHz")
            TXPower.Properties.ReadOnly = True
            TXPower.Enabled = False
            TXButterworth.Enabled = False
            VcmAcmButton.Enabled = False
        End If

    End Sub
    Private Sub TransmVisible_CheckedChanged(sender As Object, e As EventArgs) Handles TransmVisible.CheckedChanged
        If TransmVisible.Checked = True Then
            ' Chr(13) & Chr(10) is a carriage return and line feed, which splits the caption over
            ' two lines.
            TransmVisible.Text = "TRANSMISSION" & Chr(13) & Chr(10) & "DURING VISIBILITY"
        Else
            TransmVisible.Text = "CONTINUOUS" & Chr(13) & Chr(10) & "TRANSMISSION"
        End If
    End Sub
    Private Sub SymbolRate_EditValueChanged(sender As Object, e As EventArgs) Handles SymbolRate.EditValueChanged
        ' This fires on every change of the value, not only when the user leaves the field.
        RaiseEvent UserInteraction("SymbolRateUpdate")
    End Sub
    ''' <summary>
    ''' Despite its name, this handler is bound to EditValueChanged, so it runs on each change just
    ''' as the symbol rate one does.
    ''' </summary>
    Private Sub Frequency_Leave(sender As Object, e As EventArgs) Handles Frequency.EditValueChanged 'Cambiato giusto esci da
        RaiseEvent UserInteraction("FrequencyUpdate")
    End Sub

    'Butterworth Filter, VcmAcm and exclusion cone
    Public Sub RefreshButton()
        'Butterworth
        RefreshButterworthButton()
        'VcmAcm
        RefreshVcmAcmButton()
        'ExclusionCone
        RefreshExclusionButton()
    End Sub
    Private Sub RefreshButterworthButton()
        If ButterworthFilter Then
            TXButterworth.Appearance.BackColor = Color.DarkGreen
        Else
            TXButterworth.Appearance.BackColor = Color.DarkRed
        End If
    End Sub
    Private Sub RefreshVcmAcmButton()
        ' A disabled button keeps whatever colour it last had.
        If VcmAcmButton.Enabled Then
            If VcmAcm Then
                VcmAcmButton.Appearance.BackColor = Color.DarkGreen
            Else
                VcmAcmButton.Appearance.BackColor = Color.DarkRed
            End If
        End If
    End Sub
    Private Sub RefreshExclusionButton()
        If ExclusionButton.Enabled Then
            ' The caption text comes from the exclusion cone form and depends on the current flag.
            ExclusionButton.Text = ExclusionConeObj.getLabel(ExclusionCone)
            If ExclusionCone Then
                ExclusionButton.Appearance.BackColor = Color.DarkGreen
            Else
                ExclusionButton.Appearance.BackColor = Color.DarkRed
            End If
        End If
    End Sub
    Private Sub TXButterworth_Click(sender As Object, e As EventArgs) Handles TXButterworth.Click
        ' An active option is switched off at once, with no dialog.
        If ButterworthFilter Then
            ButterworthFilter = False
            RefreshButterworthButton()
        Else
            'Open dialog e leggo il campo settato.
            ButterWorthObj.ShowDialog()
            ' Any result other than Yes, such as closing or cancelling, leaves the flag False and
            ' the button red.
            If ButterWorthObj.DialogResult = DialogResult.Yes Then
                ButterworthFilter = True
                RefreshButterworthButton()
            End If
        End If
    End Sub
    Private Sub VcmAcmButton_Click(sender As Object, e As EventArgs) Handles VcmAcmButton.Click
        If VcmAcm Then
            VcmAcm = False
            RefreshVcmAcmButton()
        Else

            'Open dialog e leggo il campo settato
            VcmAcmObj.ShowDialog()
            If VcmAcmObj.DialogResult = DialogResult.Yes Then
                ' The dialog's values are applied before the flag is set and the button turns
                ' green.
                VcmAcmObj.UpdateValues()
                VcmAcm = True
                RefreshVcmAcmButton()
            End If
        End If
    End Sub
    Private Sub ExclusionButton_Click(sender As Object, e As EventArgs) Handles ExclusionButton.Click
        If ExclusionCone Then
            ExclusionCone = False
            RefreshExclusionButton()
        Else
            'Open dialog e leggo il campo settato
            ExclusionConeObj.ShowDialog()
            If ExclusionConeObj.DialogResult = DialogResult.Yes Then
                ExclusionCone = True
                RefreshExclusionButton()
            End If
        End If
    End Sub

    Private Sub DutyCycleValue_EditValueChanged(sender As Object, e As EventArgs) Handles DutyCycleValue.EditValueChanged

        ' si effettua il cambiamento colore dello sfondo quando il valore inserito è compreso tra 0 e 100
        If checkTextEditValue(DutyCycleValue, "<>=", 0, 100) Then

            ' Any value below 100 turns the background lemon chiffon, and 100 turns it white. For
            ' example, 50 shows lemon chiffon and 100 shows white. Border and text colours are the
            ' same in both cases.
            If getDBLfromTEXT(DutyCycleValue.Text) < 100 Then

                DutyCycleValue.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
                DutyCycleValue.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LemonChiffon
                DutyCycleValue.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
                DutyCycleValue.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
                'propietà testo
                DutyCycleValue.Properties.Appearance.ForeColor = System.Drawing.Color.Black
                DutyCycleValue.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black

            Else
                DutyCycleValue.Properties.Appearance.BackColor = System.Drawing.Color.White
                DutyCycleValue.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
                DutyCycleValue.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
                DutyCycleValue.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray

                'propietà testo
                DutyCycleValue.Properties.Appearance.ForeColor = System.Drawing.Color.Black
                DutyCycleValue.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black

            End If
        End If

    End Sub


End Class
