' Builds a link setup by hosting sub-forms inside panel controls. Each side's PC1 panel holds the
' dynamics sub-form for its player type. The TX side always holds the TX and antenna parameter
' panels, and the RX side holds hardware and antenna panels in full-link mode. PC3 holds either
' the modulation/loop pair or the IFIC pair, depending on TXRXIFIC. Sub-form UserInteraction
' events feed HandlerTXEvent and HandlerRXEvent, which keep dependent fields in step and re-raise
' database requests with a TX or RX prefix. RXPlayerType, TXPlayerType, TXRXIFIC and CompleteLink
' are the shared state, and after changing any of them the matching refresh (UpdatePlayerType,
' SwitchIfic, UpdateStructureMode) must run to rebuild the panels.
Imports System.Math
Imports DevExpress.XtraLayout.Utils

Public Class LinkSetupMgmForm

    ''' <summary>
    ''' Holds one of "SAT", "ES", "EXT" or "GSO", set by the combo handlers or setPlayers; any other
    ''' value leaves the receiver PC1 panel empty.
    ''' </summary>
    Public RXPlayerType As String
    Public TXPlayerType As String
    ''' <summary>
    ''' True shows the IFIC panels in both PC3 panels, False the modulation and loop panels; it is
    ''' flipped only by the "gotoIFIC" and "gotoSTD" actions.
    ''' </summary>
    Public TXRXIFIC As Boolean = False
    ''' <summary>
    ''' True is full-link mode; False is interferer-only mode, in which the RX hardware, antenna and
    ''' PC3 panels stay empty and the time frame button is disabled.
    ''' </summary>
    Public CompleteLink As Boolean = True

    ''' <summary>
    ''' Each player type has a separate instance per side, so TX and RX values are kept apart, and a
    ''' sub-form swapped out of PC1 keeps its entries for when it is shown again.
    ''' </summary>
    Public DynSat_TX As New SatDynSubForm
    Public DynGSO_TX As New GSODynSubForm
    Public DynExt_TX As New ExtSatDynSubForm
    Public DynES_TX As New ESDynSubForm

    Public DynSat_RX As New SatDynSubForm
    Public DynGSO_RX As New GSODynSubForm
    Public DynExt_RX As New ExtSatDynSubForm
    Public DynES_RX As New ESDynSubForm

    ''' <summary>
    ''' Shown in PC2_RX only in full-link mode; it is fed the RX antenna maximum gain whenever
    ''' frequency or RX antenna settings change.
    ''' </summary>
    Public HWPars As New HWparSubForm

    Public LoopPars As New RecLoopSubForm
    Public AntennaPars_TX As New AntennaSubForm
    Public AntennaPars_RX As New AntennaSubForm
    Public RXIficPars As New IficParsVRSubForm
    Public ModulationPars As New ModulationSubForm2
    Public TXIficPars As New IficParsITSubForm
    Public TXPars As New TXParsSubForm

    ''' <summary>
    ''' Raised with "TXESDB", "TXSATDB", "RXESDB" or "RXSATDB", so the owner can tell which side
    ''' asked for a database.
    ''' </summary>
    Public Event UserInteraction(action As String)

    ''' <summary>
    ''' Supplies the epoch date and time used for SSO RAAN updates in full-link mode, and its
    ''' criteria are refreshed before saving.
    ''' </summary>
    Public TimeFrameCriteriaObj As New TimeFrameAndCriteriaForm
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ReceiverTypeCombo.Properties.Items.Add("RECEIVER   |   SATELLITE")
        ReceiverTypeCombo.Properties.Items.Add("RECEIVER   |   EARTH STATION")
        ReceiverTypeCombo.Properties.Items.Add("RECEIVER   |   EXTERNAL SPACECRAFT")
        ReceiverTypeCombo.Properties.Items.Add("RECEIVER   |   GEOSTATIONARY SATELLITE")
        ReceiverTypeCombo.SelectedIndex = 1

        TransmitterTypeCombo.Properties.Items.Add("TRANSMITTER   |   SATELLITE")
        TransmitterTypeCombo.Properties.Items.Add("TRANSMITTER   |   EARTH STATION")
        TransmitterTypeCombo.Properties.Items.Add("TRANSMITTER   |   EXTERNAL SPACECRAFT")
        TransmitterTypeCombo.Properties.Items.Add("TRANSMITTER   |   GEOSTATIONARY SATELLITE")
        TransmitterTypeCombo.SelectedIndex = 0

        ' TX-side sub-forms route to HandlerTXEvent and RX-side ones to HandlerRXEvent, so the
        ' same action string can mean different targets; of the dynamics sub-forms, only the ES
        ' and SAT instances are wired here.
        AddHandler LoopPars.UserInteraction, AddressOf HandlerRXEvent
        AddHandler ModulationPars.UserInteraction, AddressOf HandlerTXEvent
        AddHandler TXPars.UserInteraction, AddressOf HandlerTXEvent
        AddHandler RXIficPars.UserInteraction, AddressOf HandlerRXEvent
        AddHandler AntennaPars_TX.UserInteraction, AddressOf HandlerTXEvent
        AddHandler AntennaPars_RX.UserInteraction, AddressOf HandlerRXEvent
        AddHandler TXIficPars.UserInteraction, AddressOf HandlerTXEvent

        AddHandler DynES_TX.UserInteraction, AddressOf HandlerTXEvent
        AddHandler DynES_RX.UserInteraction, AddressOf HandlerRXEvent
        AddHandler DynSat_TX.UserInteraction, AddressOf HandlerTXEvent
        AddHandler DynSat_RX.UserInteraction, AddressOf HandlerRXEvent

        ' Drops this modulation choice from the list offered in this form.
        ModulationPars.ModulationType.Properties.Items.Remove("Hybrid Ranging Signal")

        ' PC2_TX and PC4_TX are filled once here and never cleared by this form, unlike their RX
        ' counterparts.
        FillPanel(PC2_TX, TXPars)

        FillPanel(PC4_TX, AntennaPars_TX)
        AntennaPars_TX.RefreshView()

        ' UpdatePlayerType runs first: its SwitchIfic call fills PC3_RX while CompleteLink is
        ' still True, and UpdateStructureMode then fills PC4_RX and PC2_RX because PC2_RX is still
        ' empty.
        UpdatePlayerType()
        UpdateStructureMode()
        CloseButton.DialogResult = DialogResult.Cancel

        TimeFrameCriteriaObj.SetLinkSetupMgm(Me)

    End Sub

    ''' <summary>
    ''' Clears both PC1 panels and refills each with the dynamics sub-form for its player type. It
    ''' then re-initialises TXPars for the TX type, rebuilds the PC3 panels and resets the minimum
    ''' range rows, so it must follow any player type change.
    ''' </summary>
    Sub UpdatePlayerType()
        PC1_RX.Controls.Clear()
        If RXPlayerType = "SAT" Then
            FillPanel(PC1_RX, DynSat_RX)

        End If
        If RXPlayerType = "EXT" Then
            FillPanel(PC1_RX, DynExt_RX)
        End If
        If RXPlayerType = "ES" Then
            FillPanel(PC1_RX, DynES_RX)
        End If
        If RXPlayerType = "GSO" Then
            FillPanel(PC1_RX, DynGSO_RX)
        End If

        PC1_TX.Controls.Clear()
        If TXPlayerType = "SAT" Then
            FillPanel(PC1_TX, DynSat_TX)
        End If
        If TXPlayerType = "EXT" Then
            FillPanel(PC1_TX, DynExt_TX)
        End If
        If TXPlayerType = "ES" Then
            FillPanel(PC1_TX, DynES_TX)
        End If
        If TXPlayerType = "GSO" Then
            FillPanel(PC1_TX, DynGSO_TX)
        End If
        TXPars.Init(TXPlayerType)
        SwitchIfic()
        EnableDisableMinRange()
    End Sub

    ''' <summary>
    ''' Rebuilds both PC3 panels from TXRXIFIC and CompleteLink. In interferer-only mode the RX side
    ''' stays empty, which is why the mode buttons call this after UpdateStructureMode has cleared
    ''' PC3_RX.
    ''' </summary>
    Sub SwitchIfic()
        PC3_RX.Controls.Clear()
        PC3_TX.Controls.Clear()

        If TXRXIFIC = False Then
            If CompleteLink Then
                FillPanel(PC3_RX, LoopPars)
            End If
            ' In standard mode the RX IFIC bandwidth is user-editable; in IFIC mode it is locked
            ' and mirrors the TX symbol rate, here and at each symbol rate update.
            RXIficPars.IFICBandwidth.Enabled = True
            PC3_TX.Controls.Clear()
            FillPanel(PC3_TX, ModulationPars)
            ModulationPars.RefreshView()
            TXPars.setIFICmode(False)
        Else
            If CompleteLink Then
                FillPanel(PC3_RX, RXIficPars)
            End If
            RXIficPars.IFICBandwidth.Enabled = False

            FillPanel(PC3_TX, TXIficPars)
            TXPars.setIFICmode(True)
            ' On entering IFIC mode the power density is derived from the current TX power;
            ' afterwards UpdateIFICPower goes the other way and keeps the density fixed.
            UpdateIFICPowerDensity()
            RXIficPars.IFICBandwidth.Text = TXPars.SymbolRate.Text
        End If
    End Sub

    ''' <summary>
    ''' Dispatches TX-side sub-form actions by name; an action with no matching case is ignored.
    ''' </summary>
    Sub HandlerTXEvent(ByVal action As String)
        Select Case action
            Case "gotoIFIC"
                TXRXIFIC = True
                SwitchIfic()
            Case "gotoSTD"
                TXRXIFIC = False
                SwitchIfic()
            Case "ChangedModulationType", "SymbolRateUpdate"
                ' The symbol rate row is shown unless the modulation is "Carrier Only" in standard
                ' mode; in IFIC mode it always stays visible.
                TXPars.LCISymbolRate.Visibility = LayoutVisibility.Always
                If CStr(ModulationPars.ModulationType.SelectedItem) = "Carrier Only" And TXRXIFIC = False Then
                    TXPars.LCISymbolRate.Visibility = LayoutVisibility.Never
                End If
                LoopPars.UpdateIt(CStr(ModulationPars.ModulationType.SelectedItem), TextBoxToDouble(TXPars.SymbolRate.Text))
                ModulationPars.RefreshView()
                If TXRXIFIC = True Then RXIficPars.IFICBandwidth.Text = TXPars.SymbolRate.Text
                ' Has an effect only in IFIC mode, where the TX power is recomputed from the
                ' unchanged power density and the new symbol rate.
                UpdateIFICPower()
            Case "UpdateTXPower"
                UpdateIFICPower()
            Case "FrequencyUpdate"
                ' The TX frequency goes to both antennas, and the RX maximum gain is read only
                ' after both calls, so HWPars recomputes G/T from the gain as it stands after the
                ' frequency change.
                AntennaPars_TX.setFrequency(TextBoxToDouble(TXPars.Frequency.Text))
                AntennaPars_RX.setFrequency(TextBoxToDouble(TXPars.Frequency.Text))
                HWPars.setMaxGain(TextBoxToDouble(AntennaPars_RX.MaxGain.Text))
                HWPars.UpdateGT()
            Case "AntennaTypeChange"
                AntennaPars_TX.RefreshView()
            Case "InterferenceDensity"
                ' Copies the symbol rate and output power computed in the modulation power density
                ' sub-form into the TX parameters.
                TXPars.SymbolRate.Text = ModulationPars.PowerDensityObj.SymbolRate.Text
                TXPars.TXPower.Text = ModulationPars.PowerDensityObj.PowerLevelOut.Text
            Case "ESDB"
                RaiseEvent UserInteraction("TXESDB")
            Case "SATDB"
                RaiseEvent UserInteraction("TXSATDB")
            Case "SSO"
                ' In full-link mode the RAAN uses the time frame epoch; in interferer-only mode it
                ' uses today at "00:00:00".
                If CompleteLink = True Then DynSat_TX.UpdateSSORAAN(TimeFrameCriteriaObj.EpochDate.DateTime, TimeFrameCriteriaObj.EpochTime.Text)
                If CompleteLink = False Then DynSat_TX.UpdateSSORAAN(Today, "00:00:00")
        End Select
    End Sub
    ''' <summary>
    ''' Handles RX-side actions like HandlerTXEvent does, with an extra "AntennaUpdate" case that
    ''' pushes the RX antenna gain into HWPars and recomputes G/T.
    ''' </summary>
    Sub HandlerRXEvent(ByVal action As String)
        Select Case action
            Case "gotoIFIC"
                TXRXIFIC = True
                SwitchIfic()
            Case "gotoSTD"
                TXRXIFIC = False
                SwitchIfic()
            Case "AntennaTypeChange"
                AntennaPars_RX.RefreshView()
            Case "AntennaUpdate"
                HWPars.setMaxGain(TextBoxToDouble(AntennaPars_RX.MaxGain.Text))
                HWPars.UpdateGT()
            Case "ESDB"
                RaiseEvent UserInteraction("RXESDB")
            Case "SATDB"
                RaiseEvent UserInteraction("RXSATDB")
            Case "SSO"
                If CompleteLink = True Then DynSat_RX.UpdateSSORAAN(TimeFrameCriteriaObj.EpochDate.DateTime, TimeFrameCriteriaObj.EpochTime.Text)
                If CompleteLink = False Then DynSat_RX.UpdateSSORAAN(Today, "00:00:00")
        End Select
    End Sub

    ''' <summary>
    ''' Applies the same epoch rule as the "SSO" actions to both sides; it runs after the time frame
    ''' dialog returns OK and after a set file is loaded.
    ''' </summary>
    Private Sub UpdateSSOpanels()

        If CompleteLink = True Then DynSat_RX.UpdateSSORAAN(TimeFrameCriteriaObj.EpochDate.DateTime, TimeFrameCriteriaObj.EpochTime.Text)
        If CompleteLink = False Then DynSat_RX.UpdateSSORAAN(Today, "00:00:00")

        If CompleteLink = True Then DynSat_TX.UpdateSSORAAN(TimeFrameCriteriaObj.EpochDate.DateTime, TimeFrameCriteriaObj.EpochTime.Text)
        If CompleteLink = False Then DynSat_TX.UpdateSSORAAN(Today, "00:00:00")

    End Sub
    ''' <summary>
    ''' Hides the minimum range row on an RX SAT or EXT form and never shows it there. On a TX SAT
    ''' or EXT form it is shown only when the receiver is "ES": for example, TX "SAT" with RX "ES"
    ''' gives Always, while TX "SAT" with RX "GSO" gives Never. ES and GSO forms are left untouched.
    ''' </summary>
    Sub EnableDisableMinRange()
        If RXPlayerType = "SAT" Then
            DynSat_RX.LCIMinRange.Visibility = LayoutVisibility.Never
        End If
        If RXPlayerType = "EXT" Then
            DynExt_RX.LCIMinRange.Visibility = LayoutVisibility.Never
        End If
        If TXPlayerType = "SAT" Then
            If RXPlayerType = "ES" Then
                DynSat_TX.LCIMinRange.Visibility = LayoutVisibility.Always
            Else
                DynSat_TX.LCIMinRange.Visibility = LayoutVisibility.Never
            End If
        End If
        If TXPlayerType = "EXT" Then
            If RXPlayerType = "ES" Then
                DynExt_TX.LCIMinRange.Visibility = LayoutVisibility.Always
            Else
                DynExt_TX.LCIMinRange.Visibility = LayoutVisibility.Never
            End If
        End If
    End Sub

    ''' <summary>
    ''' Embeds a form as a child control sized to the panel; TopLevel must be False before the form
    ''' is added to Controls, since WinForms refuses to add a top-level control. The caller clears
    ''' the panel first when it wants a replacement rather than an addition.
    ''' </summary>
    Private Sub FillPanel(ByVal PC As DevExpress.XtraEditors.PanelControl, ByVal frm As Form)
        frm.TopLevel = False
        frm.Visible = True
        frm.Size = PC.Size
        PC.Controls.Add(frm)
        frm.Enabled = True
    End Sub

    ''' <summary>
    ''' Under Mono, ShowDialog disables every form in Application.OpenForms until the dialog closes, and that list
    ''' also holds the forms shown in the panels (TopLevel False), so a form moved into a panel is enabled again in
    ''' FillPanel and those already in the panels when the manager opens are enabled again here.
    ''' </summary>
    Private Sub LinkSetupMgmForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The inner loop casts every child to Form, which holds while FillPanel is the only code
        ' adding controls to these panels.
        For Each PC In {PC1_RX, PC1_TX, PC2_RX, PC2_TX, PC3_RX, PC3_TX, PC4_RX, PC4_TX}
            For Each frm As Form In PC.Controls
                frm.Enabled = True
            Next
        Next
    End Sub

    ''' <summary>
    ''' Computes density = power - 10*log10(symbol rate) - 30. For example, 10 with 1e6 gives 10 -
    ''' 60 - 30 = -80, shown as "-80.000 dBW/Hz". Any exception while reading or formatting leaves
    ''' the field as it was.
    ''' </summary>
    Public Sub UpdateIFICPowerDensity()
        Try
            Dim TXpower As Double = TextBoxToDouble(TXPars.TXPower.Text)
            Dim SymbRate As Double = TextBoxToDouble(TXPars.SymbolRate.Text)
            Dim IficPD As Double = TXpower - 10 * Log10(SymbRate) - 30
            TXIficPars.TXIFICPowerDensity.Text = IficPD.ToString("###0.000 dBW/Hz")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Inverse of UpdateIFICPowerDensity, run only in IFIC mode: density -80 with symbol rate 1e6
    ''' gives -80 + 60 + 30 = 10, written as "10.000 dBW". Exceptions are swallowed and the power
    ''' text is left unchanged.
    ''' </summary>
    Public Sub UpdateIFICPower()
        Try
            If TXRXIFIC Then
                Dim SymbRate As Double = TextBoxToDouble(TXPars.SymbolRate.Text)
                Dim IficPD As Double = TextBoxToDouble(TXIficPars.TXIFICPowerDensity.Text)
                Dim TXPower As Double = IficPD + 10 * Log10(SymbRate) + 30
                TXPars.TXPower.Text = TXPower.ToString("##0.000 dBW")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Acts only on an actual mode change. UpdateStructureMode clears the RX panels, and SwitchIfic
    ''' then rebuilds PC3 with only the TX side.
    ''' </summary>
    Private Sub InterfererOnlyCompleteButton_Click(sender As Object, e As EventArgs) Handles InterfererOnlyBtn.Click
        If CompleteLink = True Then
            CompleteLink = False
            UpdateStructureMode()
            SwitchIfic()
        End If
    End Sub

    ''' <summary>
    ''' Returning to full link lets UpdateStructureMode refill PC4_RX and PC2_RX, and lets
    ''' SwitchIfic refill PC3_RX with the loop or RX IFIC panel.
    ''' </summary>
    Private Sub FulllinkButton_Click(sender As Object, e As EventArgs) Handles FullLinkBtn.Click
        If CompleteLink = False Then
            CompleteLink = True
            UpdateStructureMode()
            SwitchIfic()
        End If
    End Sub

    ''' <summary>
    ''' Checking that PC2_RX is empty keeps repeated calls from adding the hardware and antenna
    ''' forms twice. The button colours mark the active mode with slate gray, and the time frame
    ''' button and feeder loss field are enabled only in full-link mode.
    ''' </summary>
    Sub UpdateStructureMode()
        If CompleteLink = True Then
            If PC2_RX.Controls.Count = 0 Then
                FillPanel(PC4_RX, AntennaPars_RX)
                FillPanel(PC2_RX, HWPars)
                AntennaPars_RX.RefreshView()
            End If
            TimeFrameBtn.Enabled = True
            TXPars.FeederLoss.Enabled = True
            InterfererOnlyBtn.Appearance.BackColor = Color.White
            InterfererOnlyBtn.Appearance.BorderColor = Color.LightGray
            InterfererOnlyBtn.Appearance.ForeColor = Color.LightGray
            InterfererOnlyBtn.AppearanceHovered.BackColor = Color.SlateGray
            InterfererOnlyBtn.AppearanceHovered.BorderColor = Color.SlateGray
            InterfererOnlyBtn.AppearanceHovered.ForeColor = Color.White

            FullLinkBtn.Appearance.BackColor = Color.SlateGray
            FullLinkBtn.Appearance.BorderColor = Color.SlateGray
            FullLinkBtn.Appearance.ForeColor = Color.White
            FullLinkBtn.AppearanceHovered.BackColor = Color.SlateGray
            FullLinkBtn.AppearanceHovered.BorderColor = Color.SlateGray
            FullLinkBtn.AppearanceHovered.ForeColor = Color.White
        Else
            PC2_RX.Controls.Clear()
            PC4_RX.Controls.Clear()
            PC3_RX.Controls.Clear()
            TimeFrameBtn.Enabled = False
            TXPars.FeederLoss.Enabled = False
            InterfererOnlyBtn.Appearance.BackColor = Color.SlateGray
            InterfererOnlyBtn.Appearance.BorderColor = Color.SlateGray
            InterfererOnlyBtn.Appearance.ForeColor = Color.White
            InterfererOnlyBtn.AppearanceHovered.BackColor = Color.SlateGray
            InterfererOnlyBtn.AppearanceHovered.BorderColor = Color.SlateGray
            InterfererOnlyBtn.AppearanceHovered.ForeColor = Color.White

            FullLinkBtn.Appearance.BackColor = Color.White
            FullLinkBtn.Appearance.BorderColor = Color.LightGray
            FullLinkBtn.Appearance.ForeColor = Color.LightGray
            FullLinkBtn.AppearanceHovered.BackColor = Color.SlateGray
            FullLinkBtn.AppearanceHovered.BorderColor = Color.SlateGray
            FullLinkBtn.AppearanceHovered.ForeColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Opens the time frame dialog only in full-link mode, after refreshing all its criteria. On OK
    ''' the dialog is hidden rather than disposed, so its values stay available for the SSO epoch,
    ''' and both SSO panels are updated.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles TimeFrameBtn.Click
        If CompleteLink Then
            TimeFrameCriteriaObj.UpdateCriterion("ALL")
            TimeFrameCriteriaObj.ShowDialog()

            If TimeFrameCriteriaObj.DialogResult = DialogResult.OK Then
                TimeFrameCriteriaObj.Hide()
                UpdateSSOpanels()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets both type fields and selects the matching combo labels; the final UpdatePlayerType call
    ''' refreshes the panels even when neither selection changes. An unknown code is still stored,
    ''' while its combo keeps its previous selection.
    ''' </summary>
    Public Sub setPlayers(ByVal _RXPlayerType As String, ByVal _TXPlayerType As String)
        Me.TXPlayerType = _TXPlayerType
        Me.RXPlayerType = _RXPlayerType
        Select Case TXPlayerType
            Case "SAT"
                TransmitterTypeCombo.SelectedItem = "TRANSMITTER   |   SATELLITE"
            Case "ES"
                TransmitterTypeCombo.SelectedItem = "TRANSMITTER   |   EARTH STATION"
            Case "GSO"
                TransmitterTypeCombo.SelectedItem = "TRANSMITTER   |   GEOSTATIONARY SATELLITE"
            Case "EXT"
                TransmitterTypeCombo.SelectedItem = "TRANSMITTER   |   EXTERNAL SPACECRAFT"
        End Select
        Select Case RXPlayerType
            Case "SAT"
                ReceiverTypeCombo.SelectedItem = "RECEIVER   |   SATELLITE"
            Case "ES"
                ReceiverTypeCombo.SelectedItem = "RECEIVER   |   EARTH STATION"
            Case "GSO"
                ReceiverTypeCombo.SelectedItem = "RECEIVER   |   GEOSTATIONARY SATELLITE"
            Case "EXT"
                ReceiverTypeCombo.SelectedItem = "RECEIVER   |   EXTERNAL SPACECRAFT"
        End Select
        UpdatePlayerType()
    End Sub

    ''' <summary>
    ''' The labels must match the strings added in the constructor exactly, spacing included; an
    ''' unmatched label keeps the previous RXPlayerType.
    ''' </summary>
    Private Sub ReceiverTypeCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ReceiverTypeCombo.SelectedIndexChanged
        Select Case ReceiverTypeCombo.SelectedItem.ToString
            Case "RECEIVER   |   SATELLITE"
                RXPlayerType = "SAT"
            Case "RECEIVER   |   EARTH STATION"
                RXPlayerType = "ES"
            Case "RECEIVER   |   EXTERNAL SPACECRAFT"
                RXPlayerType = "EXT"
            Case "RECEIVER   |   GEOSTATIONARY SATELLITE"
                RXPlayerType = "GSO"
        End Select
        UpdatePlayerType()

    End Sub
    ''' <summary>
    ''' Same mapping as the receiver combo, for the transmitter side.
    ''' </summary>
    Private Sub TransmitterTypeCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TransmitterTypeCombo.SelectedIndexChanged
        Select Case TransmitterTypeCombo.SelectedItem.ToString
            Case "TRANSMITTER   |   SATELLITE"
                TXPlayerType = "SAT"
            Case "TRANSMITTER   |   EARTH STATION"
                TXPlayerType = "ES"
            Case "TRANSMITTER   |   EXTERNAL SPACECRAFT"
                TXPlayerType = "EXT"
            Case "TRANSMITTER   |   GEOSTATIONARY SATELLITE"
                TXPlayerType = "GSO"
        End Select
        UpdatePlayerType()

    End Sub

    ''' <summary>
    ''' A file is loaded only if it has the xml extension and passes isLinkSetupFile; VB's And
    ''' evaluates both checks. Replace strips every ".xml" occurrence from the name shown, not only
    ''' the extension.
    ''' </summary>
    Private Sub LoadButton_Click(sender As Object, e As EventArgs) Handles LoadButton.Click
        Dim fd As New OpenFileDialog
        fd.Title = "Open File Dialog"
        fd.Filter = "XML Link Setup Files (*.xml) | *.xml"

        If fd.ShowDialog() = DialogResult.OK Then
            If checkExtension(fd.FileName, "xml") And isLinkSetupFile(fd.FileName) Then

                LoadLinkSetup(Me, fd.FileName)
                SetupFile.Text = GetFilenameFromFilePath(fd.FileName).Replace(".xml", "")

            Else
                Dim PopUpMsg As New MsgPopUp("WARNING!" + vbCrLf + "LINK SETUP FILE NOT VALID")
                PopUpMsg.ShowDialog()
                PopUpMsg.Dispose()
            End If
        End If

    End Sub

    ''' <summary>
    ''' In full-link mode the user is first reminded about the time frame. The dialog is pre-filled
    ''' with the current setup name, and the criteria are refreshed just before StoreLinkSetup
    ''' writes the file.
    ''' </summary>
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click

        If CompleteLink Then
            Dim PopUpMsg As New MsgPopUp("PLEASE REMEMBER TO PROPERLY SET TIME FRAME AND CRITERIA")
            PopUpMsg.ShowDialog()
            PopUpMsg.Dispose()
        End If


        Dim Saving As New SaveFileDialog
        Saving.Title = "Save Link Setup File"
        Saving.Filter = "XML Link Setup Files (*.xml) | *.xml"
        Saving.FileName = SetupFile.Text

        If Saving.ShowDialog() = DialogResult.OK Then
            If checkExtension(Saving.FileName, "xml") Then

                TimeFrameCriteriaObj.UpdateCriterion("ALL")
                StoreLinkSetup(Me, Saving.FileName)
                SetupFile.Text = GetFilenameFromFilePath(Saving.FileName).Replace(".xml", "")
            Else
                Dim PopUpMsg As New MsgPopUp("WARNING!" + vbCrLf + "FILE NOT VALID")
                PopUpMsg.ShowDialog()
                PopUpMsg.Dispose()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads the victim from a set file into this form and then re-applies the SSO epoch rule to
    ''' both sides.
    ''' </summary>
    Private Sub LoadSetfileVictim_Click(sender As Object, e As EventArgs) Handles LoadSetfileVictim.Click
        Dim fd As New OpenFileDialog
        fd.Title = "Open File Dialog"
        fd.Filter = "XML Link Setup Files (*.xml) | *.xml"

        If fd.ShowDialog() = DialogResult.OK Then
            If checkExtension(fd.FileName, "xml") And isSetFile(fd.FileName) Then

                LoadVictim(fd.FileName, Me)
                UpdateSSOpanels()
            Else
                Dim PopUpMsg As New MsgPopUp("WARNING!" + vbCrLf + "SETFILE NOT VALID")
                PopUpMsg.ShowDialog()
                PopUpMsg.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' When a set file holds more than one interferer, the user picks one and its combo index is
    ''' passed to LoadInterferer; otherwise index 0 is loaded. Cancel loads nothing, but
    ''' UpdateSSOpanels still runs.
    ''' </summary>
    Private Sub LoadSetfileInterferer_Click(sender As Object, e As EventArgs) Handles LoadSetfileInterferer.Click
        Dim fd As New OpenFileDialog
        fd.Title = "Open File Dialog"
        fd.Filter = "XML Link Setup Files (*.xml) | *.xml"

        If fd.ShowDialog() = DialogResult.OK Then
            If checkExtension(fd.FileName, "xml") And isSetFile(fd.FileName) Then
                Dim NewDs As New DataSet
                ReadXML(NewDs, fd.FileName)
                If DSgetNumberOfInterferer(NewDs) > 1 Then
                    Dim SelInt As New InterfererListForm(NewDs)
                    SelInt.ShowDialog()
                    If SelInt.DialogResult = DialogResult.OK Then

                        LoadInterferer(fd.FileName, Me, SelInt.InterfererCombo.SelectedIndex)
                        SelInt.Dispose()

                    End If
                    If SelInt.DialogResult = DialogResult.Cancel Then

                        SelInt.Dispose()

                    End If

                Else
                    LoadInterferer(fd.FileName, Me, 0)
                End If
                UpdateSSOpanels()
            Else
                Dim PopUpMsg As New MsgPopUp("WARNING!" + vbCrLf + "SETFILE NOT VALID")
                PopUpMsg.ShowDialog()
                PopUpMsg.Dispose()
            End If
        End If
    End Sub

End Class
