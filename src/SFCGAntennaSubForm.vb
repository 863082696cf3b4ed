' A dialog for choosing an antenna model, either one of three parabolic pattern variants or a
' user-designed antenna edited in a separate UDAntennaForm. A change of antenna type goes through
' RefreshView, which hides every layout item with DisableAll and then shows the items that type
' uses. For parabolic types, Diameter and Efficiency edits recompute MaxGain, and MaxGain edits
' recompute Diameter, so each rewrite of one field triggers the other. The frequency must be set
' before any field is filled, because every recomputation reads it.
Imports DevExpress.XtraEditors
Public Class SFCGAntennaSubForm
    ''' <summary>
    ''' A single instance is kept for the life of this form, so the user-design settings persist
    ''' between openings and are read back in EnableUDA, UpdateMaxGain and UDClosed.
    ''' </summary>
    Public UDAformObj As New UDAntennaForm
    Private isParabolic As Boolean = True

    ''' <summary>
    ''' Held in GHz and replaced in the constructor; UpdateDiameter and UpdateMaxGain both read it.
    ''' </summary>
    Private frequency As Double = 8

    Public Sub New(msg As String, _frequency As Double, _gain As Double)

        ' This call is required by the designer.
        InitializeComponent()

        ' Converts the caller's Hz value to GHz, for example 8e9 becomes 8. This must run before
        ' the text assignments below, because they fire the edit handlers that use frequency.
        frequency = _frequency / 1000000000

        Efficiency.Text = "60"
        Label.Text = msg

        ' Add any initialization after the InitializeComponent() call.
        SetFormat(MaxGain, "###0.00")
        SetFormat(Diameter, "###0.00 m")
        SetFormat(Efficiency, "#00 \%")
        SetFormat(LN, "##0 dB")
        SetFormat(LF, "##0.00 dB")
        SetFormat(Z, "0.0")

        LNCombo.Properties.Items.Add("-20 dB")
        LNCombo.Properties.Items.Add("-25 dB")
        LNCombo.SelectedIndex = 0

        AntennaType.Properties.Items.Add("Parabolic-S.672")
        AntennaType.Properties.Items.Add("Parabolic-S.672 Modified")
        AntennaType.Properties.Items.Add("Parabolic-S.672 Annex 1.1")
        AntennaType.Properties.Items.Add("User-Design")
        ' Setting the selection fires AntennaType_SelectedValueChanged, which builds the initial
        ' layout through RefreshView.
        AntennaType.SelectedItem = "Parabolic-S.672"
        Diameter.Text = 1.ToString()
        Efficiency.Text = 60.ToString()
        LN.Text = "-20"
        LF.Text = "-20.0"
        Z.Text = "1.0"
        ' Assigned after Diameter and Efficiency so the caller's gain is what drives the diameter
        ' through MaxGain_edit.
        MaxGain.Text = _gain.ToString()
        setTooltip(Diameter, "Diameter", ">", "0 m")
        setTooltip(Efficiency, "Efficiency", "=<>=", "0", "100 %")
        setTooltip(Z, "Z", "=<>=", "0", "1")
        ' The text is set directly so it is correct even when Checked was already True and no
        ' CheckedChanged event fires.
        SteerableBtn.Checked = True
        SteerableBtn.Text = "STEERABLE"
        ' Clicking accept closes the dialog with a Yes result when it is shown modally.
        AcceptButton.DialogResult = DialogResult.Yes
    End Sub

    ''' <summary>
    ''' Runs all three range checks rather than stopping at the first failure. Returns True only if
    ''' every check passes.
    ''' </summary>
    Private Function CheckPars() As Boolean
        Dim ret As Boolean = True
        If checkTextEditValue(Diameter, ">", 0) = False Then ret = False
        If checkTextEditValue(Efficiency, "=<>=", 0, 100) = False Then ret = False
        If checkTextEditValue(Z, "=<>=", 0, 1) = False Then ret = False

        Return ret
    End Function

    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles Diameter.EditValueChanged, Efficiency.EditValueChanged, Z.EditValueChanged
        Call CheckPars()
    End Sub

    Private Sub RefreshView()

        ' isParabolic is set before UpdateMaxGain so the gain is computed from diameter and
        ' efficiency; any other item leaves the layout unchanged.
        Select Case CStr(AntennaType.SelectedItem)
            Case "Parabolic-S.672", "Parabolic-S.672 Annex 1.1", "Parabolic-S.672 Modified"
                Call Enable672()
                isParabolic = True
                Call UpdateMaxGain()

            Case "User-Design"
                Call EnableUDA()
                isParabolic = False
            Case Else

        End Select

    End Sub
    ''' <summary>
    ''' Hides the parabolic inputs and shows the user-design items. The pointing label comes from
    ''' the user-design form; if both of its buttons are checked, the Earth-centre text wins because
    ''' it is assigned second.
    ''' </summary>
    Private Sub EnableUDA()
        DisableAll()
        LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCILabelPointingUDA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIUDA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        SpaceBottom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        SpaceTop.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        If UDAformObj.SteerableBtn.Checked = True Then LabelPointingUDA.Text = "STEERABLE"
        If UDAformObj.EarthCentreBtn.Checked = True Then LabelPointingUDA.Text = "TOWARDS" & vbCrLf & "EARTH CENTER"
        MaxGain.Text = UDAformObj.getMaxgain().ToString()
    End Sub
    ''' <summary>
    ''' LCIUDA is hidden here because DisableAll does not touch it.
    ''' </summary>
    Private Sub Enable672()
        DisableAll()

        LCIUDA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        Select Case CStr(AntennaType.SelectedItem)
            Case "Parabolic-S.672"
                LCILNCombo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIZ.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

                LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

                LCISteerableBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                ' Plain S.672 offers only two LN levels. The extra third item is removed, and the
                ' selection is first moved off it, so SelectedIndex never points past the list.
                If LNCombo.Properties.Items.Count = 3 Then
                    If LNCombo.SelectedIndex = 2 Then
                        LNCombo.SelectedIndex = 0
                    End If
                    LNCombo.Properties.Items.RemoveAt(2)
                End If
                LNCombo.Properties.DropDownRows = 2

            Case "Parabolic-S.672 Annex 1.1"
                DisableAll()
                LCILNCombo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

                LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCISteerableBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                ' Annex 1.1 adds a third LN option. The count check stops it being added twice
                ' when this type is selected again.
                If LNCombo.Properties.Items.Count = 2 Then
                    LNCombo.Properties.Items.Add("-30 dB")

                End If
                LNCombo.Properties.DropDownRows = 3

            ' The Modified variant uses free LN and LF text fields instead of the LN combo.
            Case "Parabolic-S.672 Modified"
                DisableAll()
                LCILN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCILF.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

                LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LCISteerableBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End Select
    End Sub

    ''' <summary>
    ''' Hides every optional layout item except LCIUDA, which EnableUDA and Enable672 each set
    ''' themselves.
    ''' </summary>
    Private Sub DisableAll()

        LCILN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCILNCombo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCILF.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIZ.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        LCIDiameter.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIEfficiency.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIMaxGain.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        LCISteerableBtn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCILabelPointingUDA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        SpaceBottom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        SpaceTop.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
    End Sub

    ''' <summary>
    ''' Inverts the gain relation G = 10·log10(m·eff·f²·D²), with f in GHz and D in metres. For
    ''' example, G = 40, eff = 0.6 and f = 8 give an exponent of (40 − 18.06 + 2.22 − 20.41)/10 ≈
    ''' 0.375, so D = √(10^0.375) ≈ 1.54 m.
    ''' </summary>
    Private Sub UpdateDiameter()
        Dim ret As Double
        Dim eff As Double = TextBoxToDouble(Efficiency.Text) / 100
        Dim gain As Double = TextBoxToDouble(MaxGain.Text)
        Dim m As Double = 109.81415890099115
        ' Guards the logarithms against a zero or negative efficiency or frequency. In that case
        ' Diameter keeps its old text.
        If eff * frequency > 0 Then
            ret = Math.Sqrt(10 ^ ((gain - 20 * Math.Log10(frequency) - 10 * Math.Log10(eff) - 10 * Math.Log10(m)) / 10))
            Diameter.Text = ret.ToString("###0.00 m")
        End If
    End Sub

    ''' <summary>
    ''' The User-Design branch runs after the parabolic branch, so the user-design gain wins even
    ''' while isParabolic is still True during a switch of type.
    ''' </summary>
    Public Sub UpdateMaxGain()

        If isParabolic = True Then
            Dim eff As Double = TextBoxToDouble(Efficiency.Text) / 100
            Dim diam As Double = TextBoxToDouble(Diameter.Text)
            MaxGain.Text = ComputeMaxGain(diam, eff, frequency).ToString("###0.00")
        End If

        Select Case CStr(AntennaType.SelectedItem)
            Case "User-Design"
                MaxGain.Text = UDAformObj.getMaxgain().ToString()
            Case Else

        End Select


    End Sub

    ''' <summary>
    ''' The user-design form is opened modelessly and only after the layout has been switched.
    ''' </summary>
    Private Sub AntennaType_SelectedValueChanged(sender As Object, e As EventArgs) Handles AntennaType.SelectedValueChanged
        RefreshView()
        Select Case CStr(AntennaType.SelectedItem)
            Case "User-Design"
                UDAformObj.Show()
            Case Else
        End Select
    End Sub

    Private Sub MaxGain_edit(sender As Object, e As EventArgs) Handles MaxGain.EditValueChanged
        Call UpdateDiameter()
    End Sub

    Private Sub Diameter_edit(sender As Object, e As EventArgs) Handles Diameter.EditValueChanged
        Call UpdateMaxGain()
    End Sub

    Private Sub Efficiency_edit(sender As Object, e As EventArgs) Handles Efficiency.EditValueChanged
        UpdateMaxGain()
    End Sub

    Private Sub OpenUDA_Click(sender As Object, e As EventArgs) Handles OpenUDA.Click
        Select Case CStr(AntennaType.SelectedItem)
            Case "User-Design"
                UDAformObj.Show()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' This works because field initializers run in declaration order, so UDAformObj already exists
    ''' here. WithEvents lets UDClosed handle its accept button.
    ''' </summary>
    Public WithEvents UDAccept As SimpleButton = UDAformObj.AcceptData
    ''' <summary>
    ''' Copies the user-design gain and pointing into this form each time the user accepts there.
    ''' </summary>
    Sub UDClosed(sender As Object, e As EventArgs) Handles UDAccept.Click
        MaxGain.Text = UDAformObj.getMaxgain().ToString()
        If UDAformObj.SteerableBtn.Checked = True Then LabelPointingUDA.Text = "STEERABLE"
        If UDAformObj.EarthCentreBtn.Checked = True Then LabelPointingUDA.Text = "TOWARDS" & vbCrLf & "EARTH CENTER"
    End Sub

    ''' <summary>
    ''' Uses the same wording as the user-design pointing label.
    ''' </summary>
    Private Sub SteerableBtn_CheckedChanged(sender As Object, e As EventArgs) Handles SteerableBtn.CheckedChanged
        If SteerableBtn.Checked = True Then
            SteerableBtn.Text = "STEERABLE"
        Else
            SteerableBtn.Text = "TOWARDS" & vbCrLf & "EARTH CENTER"
        End If
    End Sub

    ''' <summary>
    ''' Turns the pointing toggle into the text that callers receive.
    ''' </summary>
    Function GetPointing() As String
        If SteerableBtn.Checked = True Then
            GetPointing = "Steerable"
        ElseIf SteerableBtn.Checked = False Then
            GetPointing = "Earth Centre"
        Else
            GetPointing = "Steerable"
        End If

    End Function

End Class
