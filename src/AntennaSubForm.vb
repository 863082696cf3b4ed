' Lets the user pick an antenna pattern type, shows only the inputs that type uses, and keeps peak
' gain and dish diameter consistent with efficiency at the current frequency. Init loads formats,
' the type list and defaults. RefreshView picks a layout helper for the selected type; each helper
' starts from DisableAll. It also sets isParabolic, which decides whether UpdateMaxGain overwrites
' the gain. Edits to diameter or efficiency recompute gain, and edits to gain recompute diameter;
' each raises UserInteraction. Two companion forms, for user-designed and special antennas, open
' on selection and return their values through their accept buttons.
Imports DevExpress.XtraEditors

Public Class AntennaSubForm

    ''' <summary>
    ''' Frequency used by both gain and diameter formulas; it changes only through setFrequency.
    ''' </summary>
    Dim frequency As Double = 8

    ''' <summary>
    ''' Raised with "AntennaTypeChange" when the type selection changes and with "AntennaUpdate"
    ''' after gain, diameter or efficiency edits.
    ''' </summary>
    Public Event UserInteraction(Action As String)

    ''' <summary>
    ''' Both companion forms are created once with this form and reused through Show and Hide, so
    ''' their contents persist between openings; the WithEvents fields further down read their
    ''' accept buttons.
    ''' </summary>
    Public UDAformObj As New UDAntennaForm
    Public SpecialFormObj As New SpecialAntennaForm
    ''' <summary>
    ''' Starts True to match the default parabolic selection. Only RefreshView changes it, and while
    ''' it is False UpdateMaxGain leaves the gain text alone.
    ''' </summary>
    Dim isParabolic As Boolean = True

    Public Sub New()
        InitializeComponent()
        Call Init()
    End Sub

    Private Sub Init()

        Call SetFormat(MaxGain, "###0.00")
        Call SetFormat(Diameter, "###0.00 m")
        Call SetFormat(Efficiency, "#00 \%")
        Call SetFormat(SurfaceAccuracy, "##0.0")
        Call SetFormat(LN, "##0 dB")
        Call SetFormat(LF, "##0.00 dB")
        Call SetFormat(Z, "0.0")
        Call SetFormat(ACoefficient, "00.0")

        ' The level list starts with exactly two entries; Enable672 and Enable1528 tell which
        ' variant of the list is loaded by its item count, so this starting set matters.
        Call LNCombo.Properties.Items.Add("-20 dB")
        Call LNCombo.Properties.Items.Add("-25 dB")
        LNCombo.SelectedIndex = 0

        Call AntennaType.Properties.Items.Add("Parabolic-APP 8 / Annex 3")
        Call AntennaType.Properties.Items.Add("Parabolic-APP 7 / Annex 6")
        Call AntennaType.Properties.Items.Add("Parabolic-APP 7 / Annex 3")
        Call AntennaType.Properties.Items.Add("Parabolic-F.699")
        Call AntennaType.Properties.Items.Add("Parabolic-F.699-3dB")
        Call AntennaType.Properties.Items.Add("Parabolic-S.465")
        Call AntennaType.Properties.Items.Add("Parabolic-32-25log(phi)")
        Call AntennaType.Properties.Items.Add("Parabolic-A-25log(phi)")
        Call AntennaType.Properties.Items.Add("Parabolic-S.580")
        Call AntennaType.Properties.Items.Add("Parabolic-S.1428")
        Call AntennaType.Properties.Items.Add("Parabolic-F.1245")
        Call AntennaType.Properties.Items.Add("MOD APP 7 / Annex 3")
        Call AntennaType.Properties.Items.Add("Parabolic-SA.1811p")
        Call AntennaType.Properties.Items.Add("Parabolic-SA.1811a")
        Call AntennaType.Properties.Items.Add("Parabolic-S.672")
        Call AntennaType.Properties.Items.Add("Parabolic-S.672 Modified")
        Call AntennaType.Properties.Items.Add("Parabolic-S.672 Annex 1.1")
        Call AntennaType.Properties.Items.Add("Parabolic-S.1528")
        Call AntennaType.Properties.Items.Add("Omnidirectional")
        Call AntennaType.Properties.Items.Add("Parabolic-special")
        Call AntennaType.Properties.Items.Add("User-Design")
        Call AntennaType.Properties.Items.Add("Isoflux")
        Call AntennaType.Properties.Items.Add("Parabolic-RS.1813a")
        Call AntennaType.Properties.Items.Add("Parabolic-RS.1813p")
        Call AntennaType.Properties.Items.Add("Parabolic-Hibleo-2")
        Call AntennaType.Properties.Items.Add("Phased Array HAPS")

        Call AntennaType.Properties.Items.Add("F.1336 low gain directional")
        Call AntennaType.Properties.Items.Add("F.1336 Toroidal")
        Call AntennaType.Properties.Items.Add("Shaped")
        Call AntennaType.Properties.Items.Add("Cardioid")
        Call AntennaType.Properties.Items.Add("Toroid")
        Call AntennaType.Properties.Items.Add("Automotive-Radar")

        AntennaType.SelectedItem = "Parabolic-APP 8 / Annex 3"

        ' These defaults are parsed by TextBoxToDouble in the update routines, so they must stay
        ' numeric text.
        Diameter.Text = 1.ToString
        Efficiency.Text = 90.ToString
        LN.Text = "-20"
        LF.Text = "0.0"
        Z.Text = "1.0"
        SurfaceAccuracy.Text = "1.0"
        ACoefficient.Text = "32.0"

        ' With diameter 1, efficiency 90 and frequency 8, this produces the starting gain, about
        ' 38.01.
        Call UpdateMaxGain()

        SteerableBtn.Checked = True

        ' The tooltips describe the same ranges that CheckPars enforces.
        Call SetTooltip(Diameter, "Diameter", ">", "0 m")
        Call SetTooltip(Efficiency, "Efficiency", "=<>=", "0", "100 %")
        Call SetTooltip(Z, "Z", "=<>=", "0", "1")

    End Sub

    ''' <summary>
    ''' Each check runs even after an earlier one fails, so every field is evaluated; the result is
    ''' False if any single check fails.
    ''' </summary>
    Private Function CheckPars() As Boolean

        CheckPars = True

        If Not CheckTextEditValue(Diameter, ">", 0.0) Then CheckPars = False
        If Not CheckTextEditValue(Efficiency, "=<>=", 0.0, 100.0) Then CheckPars = False
        If Not CheckTextEditValue(Z, "=<>=", 0.0, 1.0) Then CheckPars = False

    End Function


    ''' <summary>
    ''' The Boolean result is discarded here, so only what CheckTextEditValue does to each control
    ''' is visible to the user.
    ''' </summary>
    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles Diameter.EditValueChanged, Efficiency.EditValueChanged, Z.EditValueChanged
        Call CheckPars()
    End Sub

    ''' <summary>
    ''' Recomputes gain for the new frequency; non-parabolic types keep their gain, except
    ''' User-Design, which rereads it from its form.
    ''' </summary>
    Public Sub setFrequency(Temp As Double)
        frequency = Temp
        UpdateMaxGain()
    End Sub

    Public Function getMaxGain() As String
        Return MaxGain.Text
    End Function

    Public Function getAntennaType() As String
        Return AntennaType.SelectedItem
    End Function

    ''' <summary>
    ''' A type matching no Case leaves the layout and isParabolic as they were. Parabolic branches
    ''' recompute the gain after their layout is set. Gain-only, User-Design and special branches
    ''' clear isParabolic, so a gain typed or returned by a companion form is not overwritten.
    ''' </summary>
    Public Sub RefreshView()

        Select Case AntennaType.SelectedItem

            Case "MOD APP 7 / Annex 3", "Parabolic-APP 7 / Annex 6", "Parabolic-APP 8 / Annex 3", "Parabolic-F.699", "Parabolic-APP 7 / Annex 3", "Parabolic-F.699-3dB", "Parabolic-F.1245",
                 "Parabolic-S.465", "Parabolic-32-25log(phi)", "Parabolic-S.580", "Parabolic-S.1428", "Parabolic-EN302217-38dBi","Parabolic-EN302217-50dBi",
                 "Parabolic-RS.1813a", "Parabolic-RS.1813p", "Parabolic-Hibleo-2", "Phased-Array-Hibleo-2-TG1-9", "Phased Array HAPS" : Call EnableParabolic()
                : isParabolic = True
                : UpdateMaxGain()

            Case "Parabolic-A-25log(phi)" : Call EnableParabolicAcoeff()
                : isParabolic = True
                : UpdateMaxGain()

            Case "Omnidirectional", "F.1336 low gain directional", "F.1336 Toroidal", "Toroid", "RotatingAntenna", "Shaped", "Cardioid", "Automotive-Radar", "Isoflux" : Call EnableOnlyGain()
                : isParabolic = False

            Case "Parabolic-SA.1811p", "Parabolic-SA.1811a" : Call Enable1811()
                : isParabolic = True
                : UpdateMaxGain()

            Case "Parabolic-S.672", "Parabolic-S.672 Annex 1.1", "Parabolic-S.672 Modified" : Call Enable672()
                : isParabolic = True
                : UpdateMaxGain()

            Case "Parabolic-S.1528" : Call Enable1528()
                : isParabolic = True
                : UpdateMaxGain()

            Case "User-Design" : Call EnableUDA()
                : isParabolic = False

            Case "Parabolic-special" : Call EnableSpecial()
                : isParabolic = False

        End Select

    End Sub

    ''' <summary>
    ''' Diameter and efficiency are hidden because gain and pointing come from the user-design form;
    ''' if neither of its pointing buttons is checked, the label keeps its previous text.
    ''' </summary>
    Private Sub EnableUDA()

        Call DisableAll()

        LCIOpenUDA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCILabelPointingUDA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        SpaceItemLeft.Width = 187


        If UDAformObj.SteerableBtn.Checked = True Then LabelPointingUDA.Text = "STEERABLE"
        If UDAformObj.EarthCentreBtn.Checked = True Then LabelPointingUDA.Text = "TOWARDS" + vbCrLf + "EARTH CENTER"

        MaxGain.Text = UDAformObj.getMaxgain().ToString

    End Sub

    ''' <summary>
    ''' Diameter and efficiency stay visible because the special form is seeded from them and writes
    ''' them back on accept.
    ''' </summary>
    Private Sub EnableSpecial()

        Call DisableAll()

        LCIOpenUDA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

    End Sub

    ''' <summary>
    ''' Same as the plain parabolic layout, plus the surface accuracy input.
    ''' </summary>
    Private Sub Enable1811()

        Call DisableAll()

        LCISurfaceAcc.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        SpaceItemLeft.Width = 182

    End Sub

    ''' <summary>
    ''' The level list is shared by every S.672 and S.1528 layout, so its item count shows which set
    ''' is loaded. Two items is the initial -20/-25 set, three adds -30 (Annex 1.1), and four adds
    ''' -15 in front (S.1528).
    ''' </summary>
    Private Sub Enable672()

        Call DisableAll()

        Select Case AntennaType.SelectedItem

            Case "Parabolic-S.672"

                LCILNCombo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIZ.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCISteerableBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

                ' Trims the list back to -20/-25. With four items [-15,-20,-25,-30], removing
                ' index 0 leaves [-20,-25,-30], and removing the new index 2 leaves [-20,-25]. The
                ' count-3 test comes first, so a four-item list is not trimmed twice.
                If LNCombo.Properties.Items.Count = 3 Then LNCombo.Properties.Items.removeAt(2)
                If LNCombo.Properties.Items.Count = 4 Then
                    LNCombo.Properties.Items.removeAt(0)
                    LNCombo.Properties.Items.removeAt(2)
                End If

                ' Guards against an empty selection after the removals by falling back to the
                ' first entry.
                If LNCombo.SelectedIndex = -1 Then LNCombo.SelectedIndex = 0
                LNCombo.Properties.DropDownRows = 2
                SpaceItemLeft.Width = 77

            Case "Parabolic-S.672 Annex 1.1"

                Call DisableAll()

                LCILNCombo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCISteerableBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

                ' Builds [-20,-25,-30] from either the two-item set (append -30) or the four-item
                ' set (drop the leading -15). DropDownRows then matches the three items.
                If LNCombo.Properties.Items.Count = 2 Then LNCombo.Properties.Items.Add("-30 dB")
                If LNCombo.Properties.Items.Count = 4 Then LNCombo.Properties.Items.RemoveAt(0)
                If LNCombo.SelectedIndex = -1 Then LNCombo.SelectedIndex = 0
                LNCombo.Properties.DropDownRows = 3
                SpaceItemRight.Width = 132
                SpaceItemLeft.Width = 132

            ' This variant uses the free-entry level fields rather than the fixed combo list.
            Case "Parabolic-S.672 Modified"

                Call DisableAll()

                LCILN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCILF.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

                LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCISteerableBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                SpaceItemLeft.Width = 77

        End Select

    End Sub

    Private Sub Enable1528()

        Call DisableAll()

        LCILNCombo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIZ.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCISteerableBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

        ' Builds [-15,-20,-25,-30]. From two items both ends are added; from three only -15 is
        ' inserted. After the first block the count is four, so the second test does not fire
        ' again.
        If LNCombo.Properties.Items.Count = 2 Then
            LNCombo.Properties.Items.Insert(0, "-15 dB")
            LNCombo.Properties.Items.Add("-30 dB")
        End If

        If LNCombo.Properties.Items.Count = 3 Then LNCombo.Properties.Items.Insert(0, "-15 dB")

        LNCombo.Properties.DropDownRows = 4

        If LNCombo.SelectedIndex = -1 Then LNCombo.SelectedIndex = 0

        SpaceItemLeft.Width = 77

    End Sub

    ''' <summary>
    ''' Hides every optional layout item and resets all four spacer widths, so each Enable helper
    ''' starts from the same baseline and sets only what differs.
    ''' </summary>
    Private Sub DisableAll()

        LCIOpenUDA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCILN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCILNCombo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCILF.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIZ.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCISurfaceAcc.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCISteerableBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCILabelPointingUDA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIAcoeff.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        SpaceItemRight.Width = 91
        SpaceItemLeft.Width = 91
        SpaceBottomLeft.Width = 61
        SpaceBottomRight.Width = 61


    End Sub

    Private Sub EnableParabolic()

        Call DisableAll()

        LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        SpaceBottomLeft.Width = 77
        SpaceBottomRight.Width = 77

    End Sub

    Private Sub EnableParabolicAcoeff()

        Call DisableAll()

        LCIAcoeff.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        SpaceItemLeft.Width = 182

    End Sub

    Private Sub EnableOnlyGain()

        Call DisableAll()

        LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        SpaceBottomLeft.Width = 186
        SpaceBottomRight.Width = 186

    End Sub

    ''' <summary>
    ''' Inverse of the gain relation: it solves G = 10·log10(CoeffA·eff·(f·D)²) for D. For example,
    ''' gain 38.01 with 90% efficiency at frequency 8 gives 10^3.801 ≈ 6324. Dividing by
    ''' CoeffA·0.9·64 ≈ 6325 gives about 1, and the square root is 1.00 m. It runs for every type,
    ''' including those whose diameter is hidden.
    ''' </summary>
    Private Sub UpdateDiameter()

        Dim NumEff As Double
        Dim InEff As Double
        Dim InGain As Double
        Dim CoeffA As Double
        CoeffA = 109.81415890099115

        InEff = TextBoxToDouble(Efficiency.Text) / 100.0
        InGain = TextBoxToDouble(MaxGain.Text)

        ' A zero or negative efficiency or frequency would feed a non-positive value to Log10, so
        ' the diameter is left unchanged in that case.
        If InEff * frequency > 0.0 Then

            NumEff = Math.Sqrt(10 ^ ((InGain - 20 * Math.Log10(frequency) - 10 * Math.Log10(InEff) - 10 * Math.Log10(CoeffA)) / 10))
            Diameter.Text = NumEff.ToString("###0.00 m")

        End If

    End Sub

    ''' <summary>
    ''' Parabolic types derive gain from diameter, efficiency and frequency through ComputeMaxGain;
    ''' User-Design then replaces it with its form's value. Because the gain and diameter handlers
    ''' call each other's updates, changes can ripple back, so keep these two formulas inverses of
    ''' each other.
    ''' </summary>
    Public Sub UpdateMaxGain()

        Dim NumEff As Double
        Dim OutDiam As Double

        If isParabolic = True Then

            NumEff = TextBoxToDouble(Efficiency.Text) / 100.0
            OutDiam = TextBoxToDouble(Diameter.Text)
            MaxGain.Text = ComputeMaxGain(OutDiam, NumEff, frequency).ToString("###0.00")

        End If

        If AntennaType.SelectedItem = "User-Design" Then

            MaxGain.Text = UDAformObj.getMaxgain().ToString

        End If


    End Sub

    ''' <summary>
    ''' Only raises the event and opens companion forms; the layout is changed by RefreshView, not
    ''' here. The special form is shown first and then seeded with the current diameter, efficiency
    ''' and frequency before ComputeValues runs.
    ''' </summary>
    Private Sub AntennaType_SelectedValueChanged(sender As Object, e As EventArgs) Handles AntennaType.SelectedValueChanged

        RaiseEvent UserInteraction("AntennaTypeChange")

        If AntennaType.SelectedItem = "User-Design" Then UDAformObj.Show()

        If AntennaType.SelectedItem = "Parabolic-special" Then

            SpecialFormObj.Show()
            SpecialFormObj.Diam.Text = Diameter.Text
            SpecialFormObj.Eff.Text = Efficiency.Text
            SpecialFormObj.Frequency = frequency
            SpecialFormObj.ComputeValues()

        End If


    End Sub

    ''' <summary>
    ''' Despite its name, this handles EditValueChanged, so it runs on every gain change, including
    ''' programmatic ones.
    ''' </summary>
    Private Sub MaxGain_Leave(sender As Object, e As EventArgs) Handles MaxGain.EditValueChanged

        Call UpdateDiameter()
        RaiseEvent UserInteraction("AntennaUpdate")

    End Sub

    Private Sub Diameter_Leave(sender As Object, e As EventArgs) Handles Diameter.EditValueChanged

        Call UpdateMaxGain()
        RaiseEvent UserInteraction("AntennaUpdate")

    End Sub

    Private Sub Efficiency_Leave(sender As Object, e As EventArgs) Handles Efficiency.EditValueChanged

        Call UpdateMaxGain()
        RaiseEvent UserInteraction("AntennaUpdate")

    End Sub

    ''' <summary>
    ''' Reopens whichever companion form matches the selection. Here the special form is seeded and
    ''' computed before it is shown.
    ''' </summary>
    Private Sub OpenUDA_Click(sender As Object, e As EventArgs) Handles OpenUDA.Click

        If AntennaType.SelectedItem = "User-Design" Then UDAformObj.Show()

        If AntennaType.SelectedItem = "Parabolic-special" Then

            SpecialFormObj.Diam.Text = Diameter.Text
            SpecialFormObj.Eff.Text = Efficiency.Text
            SpecialFormObj.Frequency = frequency
            Call SpecialFormObj.ComputeValues
            SpecialFormObj.Show()

        End If

    End Sub

    ''' <summary>
    ''' VB runs field initializers in declaration order, and UDAformObj is declared above, so
    ''' AcceptData already exists here; WithEvents ties the Handles clause to that one form's
    ''' button.
    ''' </summary>
    Public WithEvents UDAccept As DevExpress.XtraEditors.SimpleButton = UDAformObj.AcceptData
    ''' <summary>
    ''' Copies gain and pointing text back from the user-design form; unlike the special form, it
    ''' does not hide it.
    ''' </summary>
    Sub UDClosed(sender As Object, e As EventArgs) Handles UDAccept.Click

        MaxGain.Text = UDAformObj.getMaxgain().ToString

        If UDAformObj.SteerableBtn.Checked = True Then LabelPointingUDA.Text = "STEERABLE"
        If UDAformObj.EarthCentreBtn.Checked = True Then LabelPointingUDA.Text = "TOWARDS" + vbCrLf + "EARTH CENTER"

    End Sub

    Public WithEvents SpecialAccept As DevExpress.XtraEditors.SimpleButton = SpecialFormObj.AcceptData
    ''' <summary>
    ''' Gain is written first, and its handler recomputes the diameter; the diameter and efficiency
    ''' written next then overwrite that result. While isParabolic is False, as RefreshView sets it
    ''' for this type, the efficiency change does not overwrite the gain.
    ''' </summary>
    Sub SpecialClosed(sender As Object, e As EventArgs) Handles SpecialAccept.Click

        SpecialFormObj.Hide()
        MaxGain.Text = SpecialFormObj.MaxGainBox.Text
        Diameter.Text = SpecialFormObj.Diam.Text
        Efficiency.Text = SpecialFormObj.Eff.Text

    End Sub

    Private Sub Z_leave(sender As Object, e As EventArgs) Handles Z.Leave

        ' Any value at or below 0 or above 1 is reset to 1 when focus leaves; for example, 1.5
        ' becomes "1".
        If TextBoxToDouble(Z.Text) <= 0.0 Or TextBoxToDouble(Z.Text) > 1.0 Then Z.Text = "1"


    End Sub

    ''' <summary>
    ''' Starts at Steerable so unknown strings fall back to it; only the two spellings of Earth
    ''' Centre clear the button.
    ''' </summary>
    Public Sub SetPointing(PointingString As String)

        SteerableBtn.Checked = True

        Select Case PointingString

            Case "Earth Centre", "Earth Center" : SteerableBtn.Checked = False
            Case "Steerable" : SteerableBtn.Checked = True
            Case "Directional" : SteerableBtn.Checked = True

        End Select

    End Sub

    ''' <summary>
    ''' Returns only "Steerable" or "Earth Centre", both of which SetPointing accepts, so a round
    ''' trip keeps the setting.
    ''' </summary>
    Public Function GetPointing() As String

        If SteerableBtn.Checked = True Then
            GetPointing = "Steerable"
        ElseIf SteerableBtn.Checked = False Then
            GetPointing = "Earth Centre"
        Else
            GetPointing = "Steerable"
        End If

    End Function

    ''' <summary>
    ''' The caption follows the state, using the same wording as the user-design pointing label.
    ''' </summary>
    Private Sub SteerableBtn_CheckedChanged(sender As Object, e As EventArgs) Handles SteerableBtn.CheckedChanged

        If (SteerableBtn.Checked = True) Then
            SteerableBtn.Text = "STEERABLE"
        Else
            SteerableBtn.Text = "TOWARDS" + vbCrLf + "EARTH CENTER"
        End If

    End Sub

End Class
