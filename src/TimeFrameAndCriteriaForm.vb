' Collects a simulation time frame (epoch date and time, duration, time step) and interference
' protection criteria, and keeps the linked dB values Io, No/Io, Es/(No+Io) and C/I consistent
' while the user edits any one of them. Text edits go through Criterion_EditValueChanged into
' UpdateCriterion. UpdateCriterion recomputes the other fields from the receiver noise
' temperature, read from the owning LinkSetupMgmForm, and from the current reference bandwidth.
' SetLinkSetupMgm must be called before any recalculation can happen. For IFIC links, a separate
' IFICProtectionCriteria dialog chooses how No/Io is fixed, and
' getCrit1/getCrit2/setCrit1/setCrit2 turn the criteria into semicolon-separated text and back.
Imports DevExpress.XtraEditors

Public Class TimeFrameAndCriteriaForm
    ' PUBLIC VARIABLES '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public NoiseTemperature As Double = 0          ' Defined by the user when filling the RX noise temperature in HW parameters
    ''' <summary>
    ''' Compared against "PS", "RADAR" and "FSS" in UpdateCriterion. For those types the C/I-related
    ''' fields are read-only and C/I is never recomputed.
    ''' </summary>
    Public VRPlayerType As String = " "            ' Type of the victim receiver (satellite, external, PS, etc...)
    ''' <summary>
    ''' Bandwidth, in dB(Hz), in which Io1 and Io2 are currently expressed. The IoBW case rescales
    ''' both fields by the difference between the new band and this value, then stores the new band
    ''' here.
    ''' </summary>
    Public ReferenceBW As Double = 30.0            ' Noise temperature reference bandwidth in dB(Hz)
    ''' <summary>
    ''' Re-entrancy guard. Writing a field's Text raises EditValueChanged, which calls
    ''' UpdateCriterion again. While this flag is set, those nested calls exit at once, so a
    ''' recalculation cannot cascade back into itself.
    ''' </summary>
    Dim isCriterionUpdating As Boolean = False
    Dim LinkSetupMgm As LinkSetupMgmForm
    ''' <summary>
    ''' Stays False until SetLinkSetupMgm runs. UpdateCriterion does nothing before then, because
    ''' every case reads from LinkSetupMgm.
    ''' </summary>
    Dim isInitialized As Boolean = False
    ''' <summary>
    ''' One dialog instance kept for the form's lifetime. Its radio buttons and text fields are read
    ''' back after each ShowDialog and by UpdateCriterion.
    ''' </summary>
    Public IFICProtectionObj As New IFICProtectionCriteria


    '==========================================================================================================================
    '=====     METHOD     New     ===========================================================================
    '=====   
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        ' Format definitions:
        initIoRefBW_combo(RefBW)
        SetFormat(IoProbability, "##0.0#####")
        SetFormat(IoProbability2, "##0.0#####")
        SetFormat(Io2, "#####0.00")
        SetFormat(EsNoIo, "####0.00")
        SetFormat(CaNI, "####0.00")
        SetFormat(CI, "####0.00")
        SetFormat(Io1, "####0.00")
        SetFormat(NoIo, "####0.00")
        SetFormat(SimDuration, "######0.0000 days")
        SetFormat(TimeStep, "######0.0000 s")
        SetFormatTime(EpochTime, "HH:mm:ss")
        SetFormatDate(EpochDate, "dd/MM/yyyy")

        ' Initial values set by the program:'
        SimDuration.Text = (1).ToString()
        TimeStep.Text = (60).ToString()
        EpochDate.DateTime = DateTime.Today
        EpochTime.Text = "00:00:00"

        ' LinkSetupMgm is not set yet, so any UpdateCriterion call raised by this index change is
        ' ignored and ReferenceBW keeps its initial 30.0.
        RefBW.SelectedIndex = 1
        Io1.Text = ("-180").ToString()
        IoProbability.Text = ("0.1")
        IoProbability2.Text = ("0.2")
        Io2.Text = ("-180")
        Criterion1.Text = "Criterion #1"
        Criterion2.Text = "Criterion #2"

        ' Clicking OK closes the form with DialogResult.OK without needing any code in the click
        ' handler.
        OKbutton.DialogResult = System.Windows.Forms.DialogResult.OK


        ' Sets the form height and the additional-criterion button look from its current checked
        ' state.
        updateCriteria()

    End Sub
    '==========================================================================================================================
    '=====     METHOD     Criterion_EditValueChanged     ===========================================================================
    '=====   
    Private Sub Criterion_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NoIo.EditValueChanged, CI.EditValueChanged, EsNoIo.EditValueChanged, Io1.EditValueChanged
        ' Maps each edited control to an UpdateCriterion case. Io1 maps to "Io"; other names fall
        ' through and do nothing.
        Select Case CType(sender, TextEdit).Name
            Case "NoIo"
                UpdateCriterion("NoIo")
            Case "CI"
                UpdateCriterion("CI")
            Case "EsNoIo"
                UpdateCriterion("EsNoIo")
            Case "Io1"
                UpdateCriterion("Io")
        End Select
    End Sub
    '==========================================================================================================================
    '=====     METHOD     SetLinkSetupMgm     ===========================================================================
    '=====   
    Public Sub SetLinkSetupMgm(ByVal _LinkSetupMgm As LinkSetupMgmForm)
        ' Must run before any recalculation: it supplies the noise temperature source, the
        ' TXRXIFIC flag and the player types used elsewhere.
        LinkSetupMgm = _LinkSetupMgm
        isInitialized = True
    End Sub
    '==========================================================================================================================
    '=====     METHOD     UpdateCriterion     ===========================================================================
    '=====   
    Public Sub UpdateCriterion(ByVal Criterion As String)

        If isInitialized Then
            ' Both fields are re-enabled on every call unless the IFIC ΔT/T criterion is selected,
            ' which keeps them fixed.
            If Not (LinkSetupMgm.TXRXIFIC And IFICProtectionObj.DTTBtn.Checked) Then
                Io1.Enabled = True
                NoIo.Enabled = True
            End If

            Select Case Criterion

                ' Full recalculation. Derives No/Io from Io1, then C/I from Es/(No+Io), and sets
                ' which fields are editable. It skips the re-entrancy check, so it runs even
                ' inside another update.
                Case "ALL"
                    isCriterionUpdating = True

                    ' Input parameters update:
                    NoiseTemperature = getDBLfromTEXT(LinkSetupMgm.HWPars.NoiseTemp.Text)

                    ' For PS, RADAR and FSS receivers, all four ratio fields are locked and their
                    ' captions greyed.
                    If (VRPlayerType = "PS" Or VRPlayerType = "RADAR" Or VRPlayerType = "FSS") Then
                        CaNI.ReadOnly = True
                        CI.ReadOnly = True
                        EsNoIo.ReadOnly = True
                        NoIo.ReadOnly = True

                        LCICANI.AppearanceItemCaption.ForeColor = Color.Gainsboro
                        LCICI.AppearanceItemCaption.ForeColor = Color.Gainsboro
                        LCIESN0I0.AppearanceItemCaption.ForeColor = Color.Gainsboro
                        LCIN0I0.AppearanceItemCaption.ForeColor = Color.Gainsboro
                    Else

                        ' Non-IFIC links can edit every ratio. IFIC links can edit only No/Io, and
                        ' they show the IFIC protection button.
                        If LinkSetupMgm.TXRXIFIC = False Then

                            CaNI.ReadOnly = False
                            CI.ReadOnly = False
                            EsNoIo.ReadOnly = False
                            NoIo.ReadOnly = False

                            LCICANI.AppearanceItemCaption.ForeColor = Color.Black
                            LCICI.AppearanceItemCaption.ForeColor = Color.Black
                            LCIESN0I0.AppearanceItemCaption.ForeColor = Color.Black
                            LCIN0I0.AppearanceItemCaption.ForeColor = Color.Black

                            Io1.Enabled = True
                            NoIo.Enabled = True
                            LCIIFICBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                        Else ' TXRXIFIC

                            CaNI.ReadOnly = True
                            CI.ReadOnly = True
                            EsNoIo.ReadOnly = True
                            NoIo.ReadOnly = False

                            LCICANI.AppearanceItemCaption.ForeColor = Color.Gainsboro
                            LCICI.AppearanceItemCaption.ForeColor = Color.Gainsboro
                            LCIESN0I0.AppearanceItemCaption.ForeColor = Color.Gainsboro
                            LCIN0I0.AppearanceItemCaption.ForeColor = Color.Black

                            LCIIFICBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

                            If IFICProtectionObj.DTTBtn.Checked Then
                                Io1.Enabled = False
                                NoIo.Enabled = False
                            End If
                        End If

                    End If
                    ' Field enable states and caption colours may have changed, so the layout is
                    ' refitted.
                    LayoutControl1.BestFit()

                    ' O/I management:
                    Dim _Io1 As Double = TextBoxToDouble(Io1.Text)
                    ' 10·log10(T) − 228.6 + B is the thermal noise power kTB in dBW (Boltzmann
                    ' constant −228.6 dBW/K/Hz), so subtracting Io gives No/Io in dB. Example: T =
                    ' 290 K, B = 30 dB(Hz), Io = −180 gives 24.62 − 228.6 + 30 + 180 ≈ 6.02.
                    Dim _No = 10.0 * Math.Log10(NoiseTemperature) - 228.6 - _Io1 + ReferenceBW ' dB(W)
                    Dim _N0 = _No

                    NoIo.Text = _No.ToString("####0.00")

                    ' I/(N+No) management:
                    Dim _EsNoIo = TextBoxToDouble(EsNoIo.Text)
                    If (VRPlayerType <> "PS" And VRPlayerType <> "RADAR" And VRPlayerType <> "FSS") Then
                        ' C/I = C/(N+I) + 10·log10(1 + N/I). Example: Es/(No+Io) = 10 and No/Io =
                        ' 6.02 gives 10 + 10·log10(1 + 4.0) ≈ 16.99.
                        Dim _CI = _EsNoIo + 10 * Math.Log10(1 + 10 ^ (_N0 / 10))

                        CI.Text = _CI.ToString("####0.00")
                    End If

                    ' Passes the freshly derived No/Io to the IFIC dialog before the ΔT/T override
                    ' below can replace it.
                    IFICProtectionObj.UpdateCrit(_No)
                    If (LinkSetupMgm.TXRXIFIC And IFICProtectionObj.DTTBtn.Checked = True) Then
                        ' A ΔT/T of 6% means I/N = 0.06, and 10·log10(1/0.06) ≈ 12.2 dB. Io1 is
                        ' then back-computed from this fixed No/Io with the same kTB expression.
                        _No = 12.2 '6% time congestion
                        NoIo.Text = _No.ToString("####0.00")
                        _Io1 = 10.0 * Math.Log10(NoiseTemperature) - 228.6 - _No + ReferenceBW ' dB(W/kHz)
                        Io1.Text = _Io1.ToString("####0.00")
                    End If
                    isCriterionUpdating = False


                ' The user changed Es/(No+Io). No/Io is kept as shown and only C/I is recomputed.
                Case "EsNoIo"

                    If isCriterionUpdating Then
                        Exit Sub
                    End If

                    isCriterionUpdating = True

                    ' O/N management:
                    Dim _N0 = TextBoxToDouble(NoIo.Text)

                    ' I/(N+No) management:
                    Dim _EsNoIo = TextBoxToDouble(EsNoIo.Text)
                    If (VRPlayerType <> "PS" And VRPlayerType <> "RADAR" And VRPlayerType <> "FSS") Then
                        Dim _CI = _EsNoIo + 10 * Math.Log10(1 + 10 ^ (_N0 / 10))
                        CI.Text = _CI.ToString("####0.00")
                    End If

                    isCriterionUpdating = False

                ' The inverse of the EsNoIo case: Es/(No+Io) is recovered by subtracting the same
                ' 10·log10(1 + N/I) term from the edited C/I.
                Case "CI"

                    If isCriterionUpdating Then
                        Exit Sub
                    End If

                    isCriterionUpdating = True

                    ' O/N management:
                    Dim _N0 As Double = TextBoxToDouble(NoIo.Text)

                    ' I/(N+No) management:
                    Dim _CI = TextBoxToDouble(CI.Text)
                    If (VRPlayerType <> "PS" And VRPlayerType <> "RADAR" And VRPlayerType <> "FSS") Then
                        Dim _EsNoIo = _CI - 10 * Math.Log10(1 + 10 ^ (_N0 / 10))
                        EsNoIo.Text = _EsNoIo.ToString("####0.00")
                    End If

                    isCriterionUpdating = False

                ' No/Io was edited. Io1 is solved from it with the kTB expression, then C/I is
                ' refreshed. The noise temperature is re-read first so that changes in the
                ' hardware parameters are picked up.
                Case "NoIo"

                    If isCriterionUpdating Then
                        Exit Sub
                    End If

                    isCriterionUpdating = True

                    ' Input parameters update:
                    NoiseTemperature = getDBLfromTEXT(LinkSetupMgm.HWPars.NoiseTemp.Text)

                    ' O/N management:
                    Dim _N0 = TextBoxToDouble(NoIo.Text)
                    Dim _Io1 = 10.0 * Math.Log10(NoiseTemperature) - 228.6 - _N0 + ReferenceBW ' dB(W/kHz)
                    Io1.Text = _Io1.ToString("####0.00")

                    ' I/(N+No) management:
                    Dim _EsNoIo = TextBoxToDouble(EsNoIo.Text)
                    Dim _CI As Double
                    If (VRPlayerType <> "PS" And VRPlayerType <> "RADAR" And VRPlayerType <> "FSS") Then
                        _CI = _EsNoIo + 10 * Math.Log10(1 + 10 ^ (_N0 / 10))
                        CI.Text = _CI.ToString("####0.00")
                    End If

                    IFICProtectionObj.UpdateCrit(_N0)

                    isCriterionUpdating = False

                ' The mirror of the NoIo case: No/Io is derived from the edited Io1, then C/I is
                ' refreshed and the IFIC dialog is given the new No/Io.
                Case "Io"

                    If isCriterionUpdating Then
                        Exit Sub
                    End If

                    isCriterionUpdating = True

                    ' Input parameters update:
                    NoiseTemperature = getDBLfromTEXT(LinkSetupMgm.HWPars.NoiseTemp.Text)

                    ' O/No management:
                    Dim _Io1 = TextBoxToDouble(Io1.Text)
                    Dim _N0 = 10.0 * Math.Log10(NoiseTemperature) - 228.6 - _Io1 + ReferenceBW ' dB(W/kHz)

                    NoIo.Text = _N0.ToString("####0.00")

                    ' I/(N+No) management:
                    Dim _EsNoIo = TextBoxToDouble(EsNoIo.Text)
                    Dim _CI As Double
                    If (VRPlayerType <> "PS" And VRPlayerType <> "RADAR" And VRPlayerType <> "FSS") Then
                        _CI = _EsNoIo + 10 * Math.Log10(1 + 10 ^ (_N0 / 10))
                        CI.Text = _CI.ToString("####0.00")
                    End If

                    IFICProtectionObj.UpdateCrit(_N0)

                    isCriterionUpdating = False

                ' The reference band changed. Both densities keep the same absolute level and only
                ' their unit band moves. Example: going from 30 to 60 dB(Hz) turns Io = −180 into
                ' −150.
                Case "IoBW"

                    If isCriterionUpdating Then
                        Exit Sub
                    End If

                    isCriterionUpdating = True

                    ' Reference Bandwidth MGM:
                    ' Update: I0 / Io based on BW chosen and the old one
                    Dim _Io1 = TextBoxToDouble(Io1.Text)               'in: dBW/refBW
                    Dim _Io2 = TextBoxToDouble(Io2.Text)               'in: dBW/refBW
                    ' Read before ReferenceBW is overwritten, because the shift needs both the old
                    ' and the new band.
                    Dim _BW = getIoRefBW_value(RefBW.SelectedIndex)     'BW in dB(Hz)

                    ' new
                    _Io1 = _Io1 - ReferenceBW + _BW
                    _Io2 = _Io2 - ReferenceBW + _BW

                    ReferenceBW = _BW
                    Io1.Text = _Io1.ToString("####0.00")
                    Io2.Text = _Io2.ToString("####0.00")

                    isCriterionUpdating = False

                ' Applies the ΔT/T = 6% criterion: No/Io is forced to 12.2, Io1 and C/I are
                ' derived from it, and both fields are then disabled.
                Case "IFICDeltaT"

                    If isCriterionUpdating Then
                        Exit Sub
                    End If

                    isCriterionUpdating = True

                    ' Input parameters update:
                    NoiseTemperature = getDBLfromTEXT(LinkSetupMgm.HWPars.NoiseTemp.Text)

                    Dim _No = 12.2 '6% time congestion
                    NoIo.Text = _No.ToString("####0.00")
                    Dim _Io1 = 10.0 * Math.Log10(NoiseTemperature) - 228.6 - _No + ReferenceBW ' dB(W/kHz)
                    Io1.Text = _Io1.ToString("####0.00")

                    ' I/(N+No) management:
                    Dim _EsNoIo = TextBoxToDouble(EsNoIo.Text)
                    Dim _CI As Double
                    If (VRPlayerType <> "PS" And VRPlayerType <> "RADAR" And VRPlayerType <> "FSS") Then
                        _CI = _EsNoIo + 10 * Math.Log10(1 + 10 ^ (_No / 10))
                        CI.Text = _CI.ToString("####0.00")
                    End If

                    isCriterionUpdating = False
                    ' Disabled after the flag is cleared. The top of the next UpdateCriterion call
                    ' re-enables them only when the ΔT/T option is no longer selected.
                    Io1.Enabled = False
                    NoIo.Enabled = False

                Case "IFICIoNo"

                    If isCriterionUpdating Then
                        Exit Sub
                    End If

                    isCriterionUpdating = True

                    ' Input parameters update:
                    NoiseTemperature = getDBLfromTEXT(LinkSetupMgm.HWPars.NoiseTemp.Text)

                    ' The dialog holds Io/No, and No/Io is its negation in dB. Example: Io/No =
                    ' −10 gives No/Io = 10.
                    Dim _No = -TextBoxToDouble(IFICProtectionObj.IoNo.Text)
                    NoIo.Text = _No.ToString("####0.00")

                    ' O/No management:
                    Dim _Io1 = 10.0 * Math.Log10(NoiseTemperature) - 228.6 - _No + ReferenceBW ' dB(W/kHz)
                    Io1.Text = _Io1.ToString("####0.00")

                    ' I/(N+No) management:
                    Dim _EsNoIo = TextBoxToDouble(EsNoIo.Text)
                    If (VRPlayerType <> "PS" And VRPlayerType <> "RADAR" And VRPlayerType <> "FSS") Then
                        Dim _CI = _EsNoIo + 10 * Math.Log10(1 + 10 ^ (_No / 10))
                        CI.Text = _CI.ToString("####0.00")
                    End If

                    isCriterionUpdating = False

                Case "IFICLinkDeg"

                    If isCriterionUpdating Then
                        Exit Sub
                    End If

                    isCriterionUpdating = True

                    ' Input parameters update:
                    NoiseTemperature = getDBLfromTEXT(LinkSetupMgm.HWPars.NoiseTemp.Text)

                    ' A link degradation D dB means (N+I)/N = 10^(D/10), so I/N = 10^(D/10) − 1,
                    ' and No/Io is minus that in dB. Example: D = 1 gives 10^0.1 − 1 ≈ 0.259, so
                    ' No/Io ≈ 5.87. D = 0 gives the log of zero.
                    Dim _No = -(10.0 * Math.Log10(10 ^ (TextBoxToDouble(IFICProtectionObj.LinkDeg.Text) / 10) - 1))

                    NoIo.Text = _No.ToString("####0.00")

                    ' O/No management:
                    Dim _Io1 = 10.0 * Math.Log10(NoiseTemperature) - 228.6 - _No + ReferenceBW ' dB(W/kHz)
                    Io1.Text = _Io1.ToString("####0.00")

                    ' I/(N+No) management:
                    Dim _EsNoIo = TextBoxToDouble(EsNoIo.Text)
                    If (VRPlayerType <> "PS" And VRPlayerType <> "RADAR" And VRPlayerType <> "FSS") Then
                        Dim _CI = _EsNoIo + 10 * Math.Log10(1 + 10 ^ (_No / 10))
                        CI.Text = _CI.ToString("####0.00")
                    End If

                    isCriterionUpdating = False

            End Select

        End If
    End Sub
    '==========================================================================================================================
    '=====     METHOD     setCriteriaFromDS     ===========================================================================
    '=====   
    Public Sub setCriteriaFromDS(RowInfo As DataRow)

        'Reference Bandwidth:
        RefBW.SelectedIndex = 1 ' default value 1kHz
        ' The band is restored before the guard flag is raised. If the index changes here, the
        ' IoBW case still runs and updates ReferenceBW, and Io1 is then overwritten from the row.
        setIoRefBW_combo(STRParameterToString(RowInfo, "IoReferenceBW"), RefBW)
        ' Held True while the row's values are written, so each field write does not start a
        ' recalculation built on fields not yet loaded.
        isCriterionUpdating = True
        Io1.Text = STRParameterToString(RowInfo, "Io")
        NoIo.Text = STRParameterToString(RowInfo, "NoverI")

        ' IFIC rows store the chosen protection criterion and its parameter. Other rows store the
        ' three ratio values directly.
        If LinkSetupMgm.TXRXIFIC Then
            ' Filling up the parameters for IFIC protection criterion
            If STRParameterToString(RowInfo, "ProtectionCriterion") = "Delta T over T = 6%" Then
                IFICProtectionObj.DTTBtn.Checked = True
            End If
            If STRParameterToString(RowInfo, "ProtectionCriterion") = "Io over No" Then
                IFICProtectionObj.IoNoBtn.Checked = True
            End If
            If STRParameterToString(RowInfo, "ProtectionCriterion") = "Io over No" Then
                IFICProtectionObj.IoNo.Text = DBLParameterToString(RowInfo, "IFICIoNo")
            End If
            If STRParameterToString(RowInfo, "ProtectionCriterion") = "Link degradation" Then
                IFICProtectionObj.LinkDeg.Text = DBLParameterToString(RowInfo, "IFICLinkDeg")
            End If
            If STRParameterToString(RowInfo, "ProtectionCriterion") = "Link degradation" Then
                IFICProtectionObj.LinkDegradationBtn.Checked = True
            End If
        Else
            CaNI.Text = DBLParameterToString(RowInfo, "CoverNI")
            EsNoIo.Text = DBLParameterToString(RowInfo, "EsoverNoIo")
            CI.Text = DBLParameterToString(RowInfo, "CoverI")
        End If

        ' For IFIC rows, the chosen criterion is replayed after loading so that No/Io, Io1 and C/I
        ' match it. Non-IFIC rows keep the stored values as they are.
        isCriterionUpdating = False

        ' Update of the dependent interference criteria: updating Io1, NoIo, Io and calling the updating routing of the other criteria
        If LinkSetupMgm.TXRXIFIC Then
            If STRParameterToString(RowInfo, "ProtectionCriterion") = "Delta T over T = 6%" Then
                UpdateCriterion("IFICDeltaT")
            End If
            If STRParameterToString(RowInfo, "ProtectionCriterion") = "Io over No" Then
                UpdateCriterion("IFICIoNo")
            End If
            If STRParameterToString(RowInfo, "ProtectionCriterion") = "Link degradation" Then
                UpdateCriterion("IFICLinkDeg")
            End If
        End If
        ' Additional Interference Criterion Update:
        ' Nothing to be done.
    End Sub
    '==========================================================================================================================
    '=====     METHOD     RefBW_SelectedIndexChanged     ===========================================================================
    '=====   
    Private Sub RefBW_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefBW.SelectedIndexChanged
        ' Both density captions show the unit for the selected band, and both fields are then
        ' rescaled through the IoBW case.
        LCII0.Text = getIoRefBW_label(RefBW.SelectedIndex)
        LCIIo2.Text = getIoRefBW_label(RefBW.SelectedIndex)
        UpdateCriterion("IoBW")

        ' Additional Interference Criterion Update
        updateCriteria()
    End Sub
    '==========================================================================================================================
    '=====     METHOD     updateCriteria     ===========================================================================
    '=====   
    Public Sub updateCriteria()


        If AdditionalCriterion.Checked Then
            ' The form grows from 300 to 338 pixels tall to make room for the second criterion
            ' group.
            Me.Size = New Size(522, 338)
            LCGIoCriteria.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            AdditionalCriterion.Appearance.BackColor = Color.White
            AdditionalCriterion.Appearance.ForeColor = Color.DarkGreen
            AdditionalCriterion.Appearance.BorderColor = Color.DarkGreen
            AdditionalCriterion.AppearanceHovered.BackColor = Color.DarkGreen
            AdditionalCriterion.AppearanceHovered.ForeColor = Color.White
            AdditionalCriterion.AppearanceHovered.BorderColor = Color.DarkGreen
            AdditionalCriterion.Text = "ADDITIONAL INTERFERENCE DENSITY CRITERION - ACTIVE"
        Else
            LCGIoCriteria.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Me.Size = New Size(522, 300)
            AdditionalCriterion.Appearance.BackColor = Color.White
            AdditionalCriterion.Appearance.ForeColor = Color.LightGray
            AdditionalCriterion.Appearance.BorderColor = Color.LightGray
            AdditionalCriterion.AppearanceHovered.BackColor = Color.White
            AdditionalCriterion.AppearanceHovered.ForeColor = Color.SlateGray
            AdditionalCriterion.AppearanceHovered.BorderColor = Color.SlateGray
            AdditionalCriterion.Text = "ADDITIONAL INTERFERENCE DENSITY CRITERION - NOT ACTIVE"
        End If

    End Sub
    '==========================================================================================================================
    '=====     METHOD     MBtn_CheckedChanged     ===========================================================================
    '=====   
    Private Sub MBtn_CheckedChanged(sender As Object, e As EventArgs) Handles AdditionalCriterion.CheckedChanged
        updateCriteria()
    End Sub
    '==========================================================================================================================
    '=====     METHOD     getCrit1     ========================================================================================
    '=====   
    Public Function getCrit1() As String
        Try
            ' Produces "name ; Io ; probability" with en-US number formatting, so the separator
            ' and decimal point do not depend on the user's locale. Any parsing failure yields an
            ' empty string.
            Return (Criterion1.Text + " ; " + getDBLfromTEXT(Io1.Text).ToString("####.00", culture_enUS) + " ; " + getDBLfromTEXT(IoProbability.Text).ToString("0.0#####", culture_enUS))
        Catch ex As Exception
            Return ("")
        End Try
    End Function
    '==========================================================================================================================
    '=====     METHOD     getCrit2     ========================================================================================
    '=====   
    Public Function getCrit2() As String
        Try
            ' An empty string stands for "no additional criterion", matching how setCrit2 reads it
            ' back.
            If AdditionalCriterion.Checked Then
                Return (Criterion2.Text + " ; " + getDBLfromTEXT(Io2.Text).ToString("####.00", culture_enUS) + " ; " + getDBLfromTEXT(IoProbability2.Text).ToString("0.0#####", culture_enUS))
            Else
                Return ("")
            End If
        Catch ex As Exception
            Return ("")
        End Try
    End Function
    '==========================================================================================================================
    '=====     METHOD     setCrit1     ========================================================================================
    '=====   
    Public Sub setCrit1(str As String)
        Dim strList As List(Of String)
        Try
            ' Expects at least three semicolon-separated parts. An empty or malformed string
            ' leaves the fields as they are, because the exception is swallowed.
            If str <> "" Then
                strList = getStringList(str, ";"c)
                Criterion1.Text = strList.ElementAt(0).Trim()
                IoProbability.Text = getDBLfromTEXT(strList.ElementAt(2)).ToString()
            End If
        Catch ex As Exception
        End Try
    End Sub
    '==========================================================================================================================
    '=====     METHOD     setCrit2     ========================================================================================
    '=====   
    Public Sub setCrit2(str As String)
        Dim strList As List(Of String)
        Try
            ' A non-empty string turns on the additional criterion. An empty or malformed one
            ' turns it off, which also resizes the form through the CheckedChanged handler.
            If str <> "" Then
                strList = getStringList(str, ";"c)
                Criterion2.Text = strList.ElementAt(0).Trim()
                Io2.Text = getDBLfromTEXT(strList.ElementAt(1)).ToString()
                IoProbability2.Text = getDBLfromTEXT(strList.ElementAt(2)).ToString()
                AdditionalCriterion.Checked = True
            Else
                AdditionalCriterion.Checked = False
            End If
        Catch ex As Exception
            AdditionalCriterion.Checked = False
        End Try
    End Sub

    Private Sub LoadDateAndTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadDateAndTime.Click
        Dim found = False
        ' Copies the epoch from the receiver's dynamic settings when the receiver is a satellite
        ' or external player. Otherwise it falls back to the transmitter's settings.
        Select Case LinkSetupMgm.RXPlayerType
            Case "SAT"
                EpochDate.DateTime = LinkSetupMgm.DynSat_RX.EpochDate.DateTime
                EpochTime.Text = LinkSetupMgm.DynSat_RX.EpochTime.Text
                found = True
            Case "EXT"
                EpochDate.DateTime = LinkSetupMgm.DynExt_RX.EpochDate.DateTime
                EpochTime.Text = LinkSetupMgm.DynExt_RX.EpochTime.Text
                found = True
        End Select

        If found = False Then
            Select Case LinkSetupMgm.TXPlayerType
                Case "SAT"
                    EpochDate.DateTime = LinkSetupMgm.DynSat_TX.EpochDate.DateTime
                    EpochTime.Text = LinkSetupMgm.DynSat_TX.EpochTime.Text
                Case "EXT"
                    EpochDate.DateTime = LinkSetupMgm.DynExt_TX.EpochDate.DateTime
                    EpochTime.Text = LinkSetupMgm.DynExt_TX.EpochTime.Text
                    found = True
            End Select
        End If
    End Sub

    Private Sub IFICProtectionBtn_Click(sender As Object, e As EventArgs) Handles IFICProtBtn.Click
        ' Gives the dialog the current No/Io before it opens. Once the modal dialog closes, the
        ' checked option decides which IFIC case recomputes No/Io, Io1 and C/I.
        IFICProtectionObj.UpdateCrit(getDBLfromTEXT(NoIo.Text))
        IFICProtectionObj.ShowDialog()

        If (IFICProtectionObj.DTTBtn.Checked = True) Then
            UpdateCriterion("IFICDeltaT")
        End If
        If (IFICProtectionObj.IoNoBtn.Checked = True) Then
            UpdateCriterion("IFICIoNo")
        End If
        If (IFICProtectionObj.LinkDegradationBtn.Checked = True) Then
            UpdateCriterion("IFICLinkDeg")
        End If
    End Sub

    Private Sub OKbutton_Click(sender As Object, e As EventArgs) Handles OKbutton.Click
        ' Moves focus to the button, so the editor still being typed in loses focus before the
        ' form closes with OK.
        OKbutton.Select()
    End Sub
End Class
