' Keeps the form's criterion fields (HomeIo, HomeNoIo, HomeEsNoIo, HomeCI) consistent: when one
' changes, UpdateCriterion recomputes only the fields derived from it, from NoiseTemperature,
' ReferenceBW and VRPlayerType. The isCriterionUpdating flag is shared by every case, so values
' written during one recalculation do not start another. SetCriterionFromDS loads a stored row
' with that flag set, then clears it and replays the IFIC case that matches the row's
' ProtectionCriterion. The IFIC and additional Io dialogs, the reference bandwidth selector and
' the setup-file, mode and parameter controls feed changes into this logic or restyle their own
' buttons. Navigation buttons only raise ActionHome with a fixed action name.
Imports DevExpress.XtraEditors

Partial Public Class SetupForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Signature for ActionHome, which this form raises with "MULTIRUN", "LINK SETUP MANAGER" or
    ''' "SIMULATION FILE GENERATOR".
    ''' </summary>
    Public Delegate Sub ActionHomeEventHandler(ByVal actionName As String)

    'FORMS VARIABLES

    ''' <summary>
    ''' Criterion names the field that changed. Only the fields that depend on it are rewritten. An
    ''' unknown name only re-enables HomeIo and HomeNoIo, unless Delta T holds them locked.
    ''' </summary>
    Public Sub UpdateCriterion(ByVal Criterion As String)
        ' Re-enabled on every call unless the Delta T criterion holds them locked.
        If Not (VictimIFIC And IFICProtectionObj.DTTBtn.Checked) Then
            HomeIo.Enabled = True
            HomeNoIo.Enabled = True
        End If
        ' Names are matched exactly and case-sensitively. A name that matches no case falls
        ' through with no change beyond the re-enabling above.
        Select Case Criterion
            Case "ALL"

                'modifica formato scheda
                refreshCriteria()

                ' "ALL" sets the flag without checking it first, so it runs even while another
                ' update holds the flag, and it clears the flag again when it finishes.
                isCriterionUpdating = True

                ' For PS, RADAR and FSS players all four ratio fields are read-only and greyed.
                ' Every later case also skips the HomeCI update for these types.
                If VRPlayerType = "PS" Or VRPlayerType = "RADAR" Or VRPlayerType = "FSS" Then
                    Me.HomeCaNI.ReadOnly = True
                    Me.HomeCI.ReadOnly = True
                    Me.HomeEsNoIo.ReadOnly = True
                    Me.HomeNoIo.ReadOnly = True

                    Me.LCICANI.AppearanceItemCaption.ForeColor = Color.Gainsboro
                    Me.LCICI.AppearanceItemCaption.ForeColor = Color.Gainsboro
                    Me.LCIESN0I0.AppearanceItemCaption.ForeColor = Color.Gainsboro
                    Me.LCIN0I0.AppearanceItemCaption.ForeColor = Color.Gainsboro
                Else

                    ' A non-IFIC victim gets all four fields editable and the IFIC button hidden.
                    ' An IFIC victim can edit only HomeNoIo, and the IFIC button is shown.
                    If Not VictimIFIC Then
                        Me.HomeCaNI.ReadOnly = False
                        Me.HomeCI.ReadOnly = False
                        Me.HomeEsNoIo.ReadOnly = False
                        Me.HomeNoIo.ReadOnly = False

                        Me.LCICANI.AppearanceItemCaption.ForeColor = Color.Black
                        Me.LCICI.AppearanceItemCaption.ForeColor = Color.Black
                        Me.LCIESN0I0.AppearanceItemCaption.ForeColor = Color.Black
                        Me.LCIN0I0.AppearanceItemCaption.ForeColor = Color.Black
                        HomeIo.Enabled = True
                        HomeNoIo.Enabled = True

                        Me.LCIIFICBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

                    Else
                        Me.HomeCaNI.ReadOnly = True
                        Me.HomeCI.ReadOnly = True
                        Me.HomeEsNoIo.ReadOnly = True
                        Me.HomeNoIo.ReadOnly = False

                        Me.LCICANI.AppearanceItemCaption.ForeColor = Color.Gainsboro
                        Me.LCICI.AppearanceItemCaption.ForeColor = Color.Gainsboro
                        Me.LCIESN0I0.AppearanceItemCaption.ForeColor = Color.Gainsboro
                        Me.LCIN0I0.AppearanceItemCaption.ForeColor = Color.Black

                        Me.LCIIFICBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

                        ' Under Delta T the IFIC criterion fixes Io and N/Io, so both fields are
                        ' disabled. The "IFICDeltaT" case below does the same.
                        If IFICProtectionObj.DTTBtn.Checked Then
                            HomeIo.Enabled = False
                            HomeNoIo.Enabled = False
                        End If
                    End If
                End If

                Me.LayoutControlMain.BestFit()


                'this to adjust current home values if "no update" case

                Dim currentHomeIo_value As Double = TextBoxToDouble(HomeIo.Text)
                ' HomeIo is the master here, and N/Io is derived from it. Example:
                ' NoiseTemperature 290 gives 24.62, so with Io -180 and ReferenceBW 30, NoIo =
                ' 24.62 - 228.6 + 180 + 30 = 6.02.
                Dim currentHomeNoIo_value As Double = 10 * Math.Log10(NoiseTemperature) - 228.6 - currentHomeIo_value + ReferenceBW
                HomeNoIo.Text = currentHomeNoIo_value.ToString("####0.00")

                Dim currentHomeEsNoIo_value As Double = TextBoxToDouble(HomeEsNoIo.Text)

                '////////////////////////////////////////////////Io Update//////////////////////////


                If Not (VRPlayerType = "PS" Or VRPlayerType = "RADAR" Or VRPlayerType = "FSS") Then

                    ' HomeCI = EsNoIo + 10·log10(1 + 10^(NoIo/10)). Example: NoIo 0 adds 3.01, so
                    ' an EsNoIo of 10 gives a HomeCI of 13.01. A very negative NoIo makes the
                    ' added term tend to 0.
                    Dim NewHomeCI_Value As Double = currentHomeEsNoIo_value + 10 * Math.Log10(1.0 + 10 ^ (currentHomeNoIo_value / 10.0))
                    HomeCI.Text = NewHomeCI_Value.ToString("####0.00")

                End If

                ' The IFIC dialog receives the N/Io derived from Io. This happens before the Delta
                ' T override below, so under Delta T it gets the pre-override value.
                IFICProtectionObj.UpdateCrit(currentHomeNoIo_value)

                ' Under Delta T the fixed 12.2 replaces the derived N/Io. Io is then back-solved
                ' from it with the same relation, so the fields agree with the criterion rather
                ' than with the typed Io.
                If VictimIFIC And IFICProtectionObj.DTTBtn.Checked Then
                    currentHomeNoIo_value = 12.2
                    HomeNoIo.Text = currentHomeNoIo_value.ToString("####0.00")
                    currentHomeIo_value = 10 * Math.Log10(NoiseTemperature) - 228.6 - currentHomeNoIo_value + ReferenceBW
                    HomeIo.Text = currentHomeIo_value.ToString("####0.00")
                End If


                isCriterionUpdating = False

            Case "EsNoIo"
                'the EsIo value is changed
                'this to adjust current home values if "no update" case
                If isCriterionUpdating = False Then

                    ' Only HomeCI is rewritten here. HomeNoIo and HomeIo are left as they are.
                    isCriterionUpdating = True
                    'declaration

                    Dim currentHomeNoIo_value As Double = TextBoxToDouble(HomeNoIo.Text)
                    Dim currentHomeEsNoIo_value As Double = TextBoxToDouble(HomeEsNoIo.Text)

                    '////////////////////////////////////////////////Io Update//////////////////////////


                    If Not (VRPlayerType = "PS" Or VRPlayerType = "RADAR" Or VRPlayerType = "FSS") Then

                        Dim NewHomeCI_Value As Double = currentHomeEsNoIo_value + 10 * Math.Log10(1.0 + 10 ^ (currentHomeNoIo_value / 10.0))
                        HomeCI.Text = NewHomeCI_Value.ToString("####0.00")
                    End If


                    isCriterionUpdating = False

                End If

            Case "CI"
                'the I0/I value is changed
                'this to adjust current home values if "no update" case
                If isCriterionUpdating = False Then

                    isCriterionUpdating = True
                    'declaration
                    Dim currentHomeNoIo_value As Double = TextBoxToDouble(HomeNoIo.Text)
                    Dim currentHomeCI_value As Double = TextBoxToDouble(HomeCI.Text)

                    '////////////////////////////////////////////////Io Update//////////////////////////

                    If Not (VRPlayerType = "PS" Or VRPlayerType = "RADAR" Or VRPlayerType = "FSS") Then

                        ' This inverts the HomeCI formula. Example: a HomeCI of 13.01 with NoIo 0
                        ' gives a HomeEsNoIo of 10.00.
                        Dim NewHomeEsNoIo_value As Double = currentHomeCI_value - 10 * Math.Log10(1.0 + 10 ^ (currentHomeNoIo_value / 10.0))
                        HomeEsNoIo.Text = NewHomeEsNoIo_value.ToString("####0.00")
                    End If

                    isCriterionUpdating = False
                End If

            Case "NoIo"
                'the N/Io value is changed
                'this to adjust current home values if "no update" case
                If isCriterionUpdating = False Then
                    ' Changing N/Io back-solves Io, refreshes HomeCI and pushes the new N/Io to
                    ' the IFIC dialog. HomeEsNoIo stays fixed.
                    isCriterionUpdating = True
                    'declaration
                    Dim currentHomeNoIo_value As Double = TextBoxToDouble(HomeNoIo.Text)

                    '////////////////////////////////////////////////Io Update//////////////////////////
                    Dim currentHomeIo_value As Double = 10 * Math.Log10(NoiseTemperature) - 228.6 - currentHomeNoIo_value + ReferenceBW
                    HomeIo.Text = currentHomeIo_value.ToString("####0.00")

                    Dim currentHomeEsNoIo_value As Double = TextBoxToDouble(HomeEsNoIo.Text)
                    If Not (VRPlayerType = "PS" Or VRPlayerType = "RADAR" Or VRPlayerType = "FSS") Then
                        Dim NewHomeCI_Value As Double = currentHomeEsNoIo_value + 10 * Math.Log10(1.0 + 10 ^ (currentHomeNoIo_value / 10.0))
                        HomeCI.Text = NewHomeCI_Value.ToString("####0.00")
                    End If

                    'update safe interf
                    IFICProtectionObj.UpdateCrit(currentHomeNoIo_value)


                    isCriterionUpdating = False

                End If

            Case "Io"
                If isCriterionUpdating = False Then
                    isCriterionUpdating = True

                    Dim currentHomeIo_value As Double = TextBoxToDouble(HomeIo.Text)

                    ' This mirrors the "NoIo" case in reverse. The N/Io just computed, not the
                    ' text read back, feeds the HomeCI formula, so no rounding from the
                    ' two-decimal text enters.
                    Dim NewHomeNoIo_value As Double = 10 * Math.Log10(NoiseTemperature) - 228.6 - currentHomeIo_value + ReferenceBW
                    HomeNoIo.Text = NewHomeNoIo_value.ToString("####0.00")

                    Dim currentHomeEsNoIo_value As Double = TextBoxToDouble(HomeEsNoIo.Text)
                    If Not (VRPlayerType = "PS" Or VRPlayerType = "RADAR" Or VRPlayerType = "FSS") Then
                        Dim NewHomeCI_Value As Double = currentHomeEsNoIo_value + 10 * Math.Log10(1.0 + 10 ^ (NewHomeNoIo_value / 10.0))
                        HomeCI.Text = NewHomeCI_Value.ToString("####0.00")
                    End If
                    'update safe interf
                    IFICProtectionObj.UpdateCrit(NewHomeNoIo_value)

                    '///////////////////////////////////

                    isCriterionUpdating = False
                End If

            Case "IoBW"

                '////////////////////////////////////////////////Io Update//////////////////////////
                If isCriterionUpdating = False Then
                    isCriterionUpdating = True
                    Dim currentHomeIo_value As Double = TextBoxToDouble(HomeIo.Text)
                    Dim currentHomeIoMINIMUM_value As Double = TextBoxToDouble(IoCriterionFormObj.Io2.Text)
                    Dim NewRef_BW As Double = getIoRefBW_value(RefBW.SelectedIndex)
                    ' Io and the additional-criterion threshold Io2 are both moved by the
                    ' bandwidth difference. Example: Io -180 at ReferenceBW 30 becomes -150 when
                    ' the new value is 60.
                    currentHomeIo_value = currentHomeIo_value - ReferenceBW + NewRef_BW
                    currentHomeIoMINIMUM_value = currentHomeIoMINIMUM_value - ReferenceBW + NewRef_BW
                    ' ReferenceBW must be replaced only after both shifts, because each shift
                    ' subtracts the old value.
                    ReferenceBW = NewRef_BW
                    HomeIo.Text = currentHomeIo_value.ToString("####0.00")
                    'cond input in CI/Io case
                    IoCriterionFormObj.Io2.Text = currentHomeIoMINIMUM_value.ToString("####0.00")
                    isCriterionUpdating = False
                    ' The flag is cleared before the refresh. refreshCriteria shows the shifted
                    ' Io2 text on the criterion button.
                    refreshCriteria()
                End If

            Case "IFICDeltaT"
                If isCriterionUpdating = False Then

                    isCriterionUpdating = True
                    ' Delta T always forces N/Io to 12.2, and Io is back-solved from it.
                    Dim NewHomeNoIo_value As Double = 12.2
                    HomeNoIo.Text = NewHomeNoIo_value.ToString("####0.00")

                    Dim NewHomeIo_value As Double = 10 * Math.Log10(NoiseTemperature) - 228.6 - (NewHomeNoIo_value) + ReferenceBW
                    HomeIo.Text = NewHomeIo_value.ToString("####0.00")

                    Dim currentHomeEsNoIo_value As Double = TextBoxToDouble(HomeEsNoIo.Text)
                    If Not (VRPlayerType = "PS" Or VRPlayerType = "RADAR" Or VRPlayerType = "FSS") Then
                        Dim NewHomeCI_Value As Double = currentHomeEsNoIo_value + 10 * Math.Log10(1.0 + 10 ^ (NewHomeNoIo_value / 10.0))
                        HomeCI.Text = NewHomeCI_Value.ToString("####0.00")
                    End If

                    isCriterionUpdating = False
                    ' The fields are locked only when this case actually ran. If the flag was
                    ' already set, they keep their state.
                    HomeIo.Enabled = False
                    HomeNoIo.Enabled = False
                End If
            Case "IFICIoNo"
                If isCriterionUpdating = False Then

                    isCriterionUpdating = True
                    ' The Io/No entered in the IFIC dialog is negated to give N/Io. Example: IoNo
                    ' 10 gives NoIo -10, so HomeCI = HomeEsNoIo + 0.41.
                    Dim NewHomeNoIo_value As Double = -TextBoxToDouble(IFICProtectionObj.IoNo.Text)
                    HomeNoIo.Text = NewHomeNoIo_value.ToString("####0.00")

                    Dim NewHomeIo_value As Double = 10 * Math.Log10(NoiseTemperature) - 228.6 - (NewHomeNoIo_value) + ReferenceBW
                    HomeIo.Text = NewHomeIo_value.ToString("####0.00")

                    Dim currentHomeEsNoIo_value As Double = TextBoxToDouble(HomeEsNoIo.Text)
                    If Not (VRPlayerType = "PS" Or VRPlayerType = "RADAR" Or VRPlayerType = "FSS") Then
                        Dim NewHomeCI_Value As Double = currentHomeEsNoIo_value + 10 * Math.Log10(1.0 + 10 ^ (NewHomeNoIo_value / 10.0))
                        HomeCI.Text = NewHomeCI_Value.ToString("####0.00")
                    End If
                    isCriterionUpdating = False
                End If
            Case "IFICLinkDeg"
                If isCriterionUpdating = False Then

                    isCriterionUpdating = True
                    ' N/Io = -10·log10(10^(L/10) - 1). Example: a degradation L of 1 dB gives
                    ' 10^0.1 - 1 = 0.259, so NoIo = 5.87. With L = 0 the logarithm is of 0, so
                    ' NoIo becomes positive infinity. A negative L gives NaN.
                    Dim NewHomeNoIo_value As Double = -10 * Math.Log10((10 ^ (TextBoxToDouble(IFICProtectionObj.LinkDeg.Text) / 10) - 1))
                    HomeNoIo.Text = NewHomeNoIo_value.ToString("####0.00")

                    Dim NewHomeIo_value As Double = 10 * Math.Log10(NoiseTemperature) - 228.6 - (NewHomeNoIo_value) + ReferenceBW
                    HomeIo.Text = NewHomeIo_value.ToString("####0.00")

                    Dim currentHomeEsNoIo_value As Double = TextBoxToDouble(HomeEsNoIo.Text)
                    If Not (VRPlayerType = "PS" Or VRPlayerType = "RADAR" Or VRPlayerType = "FSS") Then
                        Dim NewHomeCI_Value As Double = currentHomeEsNoIo_value + 10 * Math.Log10(1.0 + 10 ^ (NewHomeNoIo_value / 10.0))
                        HomeCI.Text = NewHomeCI_Value.ToString("####0.00")
                    End If
                    isCriterionUpdating = False
                End If


        End Select

    End Sub

    'reference BW management
    Private Sub RefBW_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RefBW.SelectedIndexChanged
        ' The label is updated before the recalculation, so the caption matches the bandwidth
        ' being applied.
        LCII0.Text = getIoRefBW_label(Me.RefBW.SelectedIndex)
        UpdateCriterion("IoBW")
    End Sub


    'action btnexe
    Public Sub SetFastMode()
        ' Only the FAST button is highlighted. SimulationMode is the value the rest of the form
        ' reads.
        FASTbtn.Appearance.BackColor = Color.DarkGreen
        CONTINUOSbtn.Appearance.BackColor = Color.SlateGray
        SINGLEbtn.Appearance.BackColor = Color.SlateGray
        SimulationMode = "FAST"
    End Sub
    'simple link metrics selection
    Private Sub SingleLinkMetricsBtn_CheckedChanged(sender As Object, e As EventArgs) Handles SingleLinkMetricsBtn.CheckedChanged
        ' Checked is shown green and unchecked red, including the hover colours.
        If SingleLinkMetricsBtn.Checked Then
            SingleLinkMetricsBtn.Appearance.BackColor = Color.DarkGreen
            SingleLinkMetricsBtn.Appearance.BorderColor = Color.DarkGreen
            SingleLinkMetricsBtn.AppearanceHovered.BackColor = Color.Green
            SingleLinkMetricsBtn.AppearanceHovered.BorderColor = Color.Green
        Else
            SingleLinkMetricsBtn.Appearance.BackColor = Color.DarkRed
            SingleLinkMetricsBtn.Appearance.BorderColor = Color.DarkRed
            SingleLinkMetricsBtn.AppearanceHovered.BackColor = Color.Maroon
            SingleLinkMetricsBtn.AppearanceHovered.BorderColor = Color.Maroon
        End If
    End Sub


    Private Sub SetupFile_EditValueChanged(sender As Object, e As EventArgs) Handles SetupFile.EditValueChanged
        ' A name exactly MaxXMLLength long still passes. Only the disabled appearance changes,
        ' with an orange border and a tooltip, so the control is styled for display while it is
        ' disabled.
        If SetupFile.Text.Length > MaxXMLLength Then
            SetupFile.Properties.AppearanceDisabled.BackColor = Color.White
            SetupFile.Properties.AppearanceDisabled.ForeColor = Color.SlateGray
            SetupFile.Properties.AppearanceDisabled.BorderColor = Color.DarkOrange
            SetupFile.ToolTip = "It is suggested to shorten the setfile name (max 55 characters)"
        Else
            SetupFile.Properties.AppearanceDisabled.BackColor = Color.White
            SetupFile.Properties.AppearanceDisabled.ForeColor = Color.SlateGray
            SetupFile.Properties.AppearanceDisabled.BorderColor = Color.SlateGray
            SetupFile.ToolTip = ""
        End If
    End Sub

    Public Sub SetCriterionFromDS(ByVal row As DataRow)
        ' The flag stays set while fields are filled, so the writes below recompute nothing.
        isCriterionUpdating = True
        HomeIo.Text = DBLParameterToString(row, "Io")
        HomeNoIo.Text = DBLParameterToString(row, "NoverI")
        If VictimIFIC Then

            ' The ProtectionCriterion text must match one of three exact strings. Any other value
            ' selects no IFIC option.
            If STRParameterToString(row, "ProtectionCriterion") = "Delta T over T = 6%" Then
                IFICProtectionObj.DTTBtn.Checked = True
            End If

            If STRParameterToString(row, "ProtectionCriterion") = "Io over No" Then
                IFICProtectionObj.IoNoBtn.Checked = True
                IFICProtectionObj.IoNo.Text = DBLParameterToString(row, "IFICIoNo")
            End If

            If STRParameterToString(row, "ProtectionCriterion") = "Link degradation" Then

                IFICProtectionObj.LinkDeg.Text = DBLParameterToString(row, "IFICLinkDeg")
                IFICProtectionObj.LinkDegradationBtn.Checked = True

            End If

        Else
            ' Non-IFIC rows supply CoverNI, EsoverNoIo and CoverI. IFIC rows keep whatever those
            ' fields already held.
            HomeCaNI.Text = DBLParameterToString(row, "CoverNI")
            HomeEsNoIo.Text = DBLParameterToString(row, "EsoverNoIo")
            HomeCI.Text = DBLParameterToString(row, "CoverI")
        End If
        ' 30 and index 1 are the defaults in effect before setIoRefBW applies the row's
        ' IoReferenceBW.
        ReferenceBW = 30
        Me.RefBW.SelectedIndex = 1
        setIoRefBW(STRParameterToString(row, "IoReferenceBW"), ReferenceBW, Me.RefBW)
        isCriterionUpdating = False
        ' With the flag now clear, the matching IFIC case recomputes N/Io and Io from the IFIC
        ' settings. This overrides the Io and NoverI values loaded from the row.
        If VictimIFIC Then
            If STRParameterToString(row, "ProtectionCriterion") = "Delta T over T = 6%" Then
                UpdateCriterion("IFICDeltaT")
            End If

            If STRParameterToString(row, "ProtectionCriterion") = "Io over No" Then
                UpdateCriterion("IFICIoNo")
            End If

            If STRParameterToString(row, "ProtectionCriterion") = "Link degradation" Then
                UpdateCriterion("IFICLinkDeg")
            End If
        End If
    End Sub

    Private Sub MultiRunBtn_Click(sender As Object, e As EventArgs) Handles MultiRunBtn.Click
        RaiseEvent ActionHome("MULTIRUN")
    End Sub


    Private Sub IoCriterionBtn_Click(sender As Object, e As EventArgs) Handles IoCriterionBtn.Click
        ' The dialog is refreshed with the current N/Io before it opens.
        IFICProtectionObj.UpdateCrit(getDBLfromTEXT(HomeNoIo.Text))

        Me.IoCriterionFormObj.LCIIo2.Text = Me.LCII0.Text
        Me.IoCriterionFormObj.ShowDialog()
        ' OK activates the criterion and No deactivates it. Any other result, such as closing the
        ' dialog, leaves isCriterionActive unchanged.
        If Me.IoCriterionFormObj.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.IoCriterionFormObj.isCriterionActive = True
        End If
        If Me.IoCriterionFormObj.DialogResult = Windows.Forms.DialogResult.No Then
            Me.IoCriterionFormObj.isCriterionActive = False
        End If

        refreshCriteria()
        ' ShowDialog has already returned, and the form object is kept for reuse, so Io2 and P2
        ' still hold their values for refreshCriteria and the "IoBW" case.
        Me.IoCriterionFormObj.Hide()

    End Sub
    Public Sub refreshCriteria()
        If Me.IoCriterionFormObj.isCriterionActive Then
            Me.IoCriterionBtn.Appearance.BackColor = Color.White
            Me.IoCriterionBtn.Appearance.ForeColor = Color.DarkGreen
            Me.IoCriterionBtn.Appearance.BorderColor = Color.DarkGreen
            Me.IoCriterionBtn.AppearanceHovered.BackColor = Color.DarkGreen
            Me.IoCriterionBtn.AppearanceHovered.ForeColor = Color.White
            Me.IoCriterionBtn.AppearanceHovered.BorderColor = Color.DarkGreen

            ' The text uses en-US formatting. In "\%" the backslash makes the percent sign a
            ' literal, so P2 is shown as entered, not multiplied by 100.
            Me.IoCriterionBtn.Text = "ADDITIONAL Io CRIT.  |  " + IoCriterionFormObj.Label2.Text _
                + "   " + TextBoxToDouble(Me.IoCriterionFormObj.Io2.Text).ToString("####0.00 ", culture_enUS) + getIoRefBW_unitmeasure(Me.RefBW.SelectedIndex) _
                + "   " + TextBoxToDouble(Me.IoCriterionFormObj.P2.Text).ToString("##0.0##### \%", culture_enUS)
        Else
            Me.IoCriterionBtn.Appearance.BackColor = Color.White
            Me.IoCriterionBtn.Appearance.ForeColor = Color.LightGray
            Me.IoCriterionBtn.Appearance.BorderColor = Color.LightGray
            Me.IoCriterionBtn.AppearanceHovered.BackColor = Color.White
            Me.IoCriterionBtn.AppearanceHovered.ForeColor = Color.SlateGray
            Me.IoCriterionBtn.AppearanceHovered.BorderColor = Color.SlateGray

            Me.IoCriterionBtn.Text = "ADDITIONAL INTERFERENCE DENSITY CRITERION - NOT ACTIVE"
        End If
    End Sub

    Private Sub LinkMgmBtn_Click(sender As Object, e As EventArgs) Handles LinkMgmBtn.Click
        RaiseEvent ActionHome("LINK SETUP MANAGER")
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        RaiseEvent ActionHome("SIMULATION FILE GENERATOR")
    End Sub

    Private Sub IFICProtectionBtn_Click(sender As Object, e As EventArgs) Handles IFICProtBtn.Click

        IFICProtectionObj.UpdateCrit(getDBLfromTEXT(HomeNoIo.Text))


        ' After the modal dialog, the checked option decides which IFIC case runs. If more than
        ' one option were checked, the later calls would overwrite the earlier ones, so link
        ' degradation would win.
        Me.IFICProtectionObj.ShowDialog()

        If IFICProtectionObj.DTTBtn.Checked Then
            UpdateCriterion("IFICDeltaT")
        End If

        If IFICProtectionObj.IoNoBtn.Checked Then
            UpdateCriterion("IFICIoNo")
        End If

        If IFICProtectionObj.LinkDegradationBtn.Checked Then
            UpdateCriterion("IFICLinkDeg")
        End If

    End Sub


    Public Function getCrit1() As String
        Try
            ' The result is "name ; Io ; probability" in en-US format. "####.00" drops the leading
            ' zero, so 0.5 becomes ".50". Any exception gives "".
            getCrit1 = IoCritName.Text & " ; " &
                getDBLfromTEXT(HomeIo.Text).ToString("####.00", culture_enUS) & " ; " &
                getDBLfromTEXT(IoProbability.Text).ToString("0.0#####", culture_enUS)
        Catch ex As Exception
            getCrit1 = ""
        End Try
    End Function

    Public Sub setCrit1(str As String)
        Try
            If str <> "" Then
                Dim crit As List(Of String) = getStringList(str, ";"c)

                ' Only parts 0 and 2 are used, and the Io in part 1 is ignored. With fewer than
                ' three parts the name is already set when indexing fails, and the failure is
                ' swallowed.
                IoCritName.Text = crit(0).Trim
                IoProbability.Text = getDBLfromTEXT(crit(2)).ToString

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Function CheckPars() As Boolean
        ' All three checks run even after one fails, and the result is False if any of them fails.
        CheckPars = True

        'check value 

        If Not checkTextEditValue(IoProbability, "<>", 0.0, 100.0) Then CheckPars = False

        'Simulation par
        If Not checkTextEditValue(SimDuration, ">", 0.0) Then
            CheckPars = False
        End If
        If Not checkTextEditValue(TimeStep, ">", 0.0) Then
            CheckPars = False
        End If

    End Function

    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles TimeStep.EditValueChanged, SimDuration.EditValueChanged, IoProbability.EditValueChanged
        ' The result is discarded, so only the checks' own effects matter here.
        CheckPars()
    End Sub
End Class
