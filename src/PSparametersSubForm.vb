''' <summary>
''' Holds the input fields for three sensor scan modes and checks their ranges. The constructor
''' formats the fields, fills in defaults and checks CircularPS. The CheckedChanged handler keeps
''' the three mode buttons mutually exclusive, renames, shows or hides the cone-angle, scan-range
''' and rotation-speed layout items, and resets the range tooltips. CheckPars applies the range
''' rules of the checked mode and runs after each mode change and after edits to the cone, tilt and
''' scan fields. The ConeAngle editor is shared: it is a 0 to 90 cone angle in circular mode and a
''' -90 to 90 side angle in push-broom mode.
''' </summary>
Public Class PSparametersSubForm

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        initFormat()

    End Sub

    Private Sub initFormat()

        'Set format 
        SetFormat(ConeAngle, "##0.00000 deg")
        SetFormat(NadirTiltAngle, "##0.00000 deg")

        SetFormat(ScanStart, "##0.00000 deg")
        SetFormat(ScanEnd, "##0.00000 deg")
        SetFormat(RotationSpeed, "##0.000 deg/s")

        ConeAngle.Text = 0.ToString
        NadirTiltAngle.Text = 0.ToString
        RotationSpeed.Text = 0.ToString

        ScanStart.Text = 0.ToString
        ' A 0 to 90 scan range lies within the circular limits (0 to 360) and the linear limits
        ' (-90 to 90).
        ScanEnd.Text = 90.ToString

        ' InitializeComponent has already wired the Handles clauses, so if the designer left
        ' CircularPS unchecked, this runs SensorMode_CheckedChanged, which sets the circular
        ' layout and validates the defaults.
        CircularPS.Checked = True

        setTooltip(NadirTiltAngle, "Tilt angle", "=<>=", "0", "90 deg")
        setTooltip(ConeAngle, "Cone angle", "=<>=", "0", "90 deg")
        setTooltip(ScanStart, "Scan angle", "=<>=", "0", "360 deg")
        setTooltip(ScanEnd, "Scan angle", "=<>=", "0", "360 deg")

    End Sub

    ''' <summary>
    ''' Returns True only if every rule for the checked mode holds. Each failure sets False instead
    ''' of returning, so later fields are still checked after one fails.
    ''' </summary>
    Private Function CheckPars() As Boolean

        CheckPars = True

        If Not checkTextEditValue(NadirTiltAngle, "=<>=", 0, 90) Then CheckPars = False

        If CircularPS.Checked Then

            If Not checkTextEditValue(ConeAngle, "=<>=", 0, 90) Then CheckPars = False
            If Not checkTextEditValue(ScanStart, "=<>=", 0, 360) Then CheckPars = False
            If Not checkTextEditValue(ScanEnd, "=<>=", 0, 360) Then CheckPars = False

            ' The start/end comparison runs only when both angles are in range. For example,
            ' ScanStart 10 and ScanEnd 400 fails on ScanEnd and skips checkStartBegin.
            If checkTextEditValue(ScanStart, "=<>=", 0, 360) And _
                    checkTextEditValue(ScanEnd, "=<>=", 0, 360) Then
                If Not checkStartBegin(ScanStart, ScanEnd) Then CheckPars = False
            End If

        End If


        If LinearPS.Checked Then

            If Not checkTextEditValue(ScanStart, "=<>=", -90, 90) Then CheckPars = False
            If Not checkTextEditValue(ScanEnd, "=<>=", -90, 90) Then CheckPars = False

            If checkTextEditValue(ScanStart, "=<>=", -90, 90) And _
                    checkTextEditValue(ScanEnd, "=<>=", -90, 90) Then
                If Not checkStartBegin(ScanStart, ScanEnd) Then CheckPars = False
            End If

        End If

        ' Push-broom mode checks ConeAngle over -90 to 90 and leaves the scan fields unchecked,
        ' which matches their hidden layout group.
        If PushBroomPS.Checked Then

            If Not checkTextEditValue(ConeAngle, "=<>=", -90, 90) Then CheckPars = False

        End If

    End Function

    Private Sub Various_editValueChanged(sender As Object, e As EventArgs) Handles ConeAngle.EditValueChanged, _
        NadirTiltAngle.EditValueChanged, _
        ScanStart.EditValueChanged, ScanEnd.EditValueChanged

        CheckPars()
    End Sub

    ''' <summary>
    ''' Setting the other buttons to unchecked runs this handler again for them. Their branches do
    ''' nothing when unchecked, so only CheckPars and BestFit repeat. With no mode checked,
    ''' CheckPars tests only the tilt angle.
    ''' </summary>
    Private Sub SensorMode_CheckedChanged(sender As Object, e As EventArgs) Handles CircularPS.CheckedChanged, LinearPS.CheckedChanged, PushBroomPS.CheckedChanged

        ' The cases depend on the designer names of the buttons matching these strings.
        Select Case CType(sender, DevExpress.XtraEditors.CheckButton).Name


            Case "CircularPS"

                If CircularPS.Checked Then

                    LinearPS.Checked = False
                    PushBroomPS.Checked = False

                    LCIConeAngle.Text = "Cone Angle [deg]"
                    LCIConeAngle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    LCGScanRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    LCIRotationSpeed.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

                    setTooltip(ConeAngle, "Cone angle", "=<>=", "0", "90 deg")
                    setTooltip(ScanStart, "Scan angle", "=<>=", "0", "360 deg")
                    setTooltip(ScanEnd, "Scan angle", "=<>=", "0", "360 deg")

                End If

            Case "LinearPS"

                If LinearPS.Checked Then


                    ' The cone-angle item is hidden below, so its label and tooltip keep whatever
                    ' the previous mode set.
                    setTooltip(ScanStart, "Scan angle", "=<>=", "-90", "90 deg")
                    setTooltip(ScanEnd, "Scan angle", "=<>=", "-90", "90 deg")

                    CircularPS.Checked = False
                    PushBroomPS.Checked = False

                    LCIConeAngle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    LCGScanRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    LCIRotationSpeed.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

                End If

            Case "PushBroomPS"

                If PushBroomPS.Checked Then

                    LinearPS.Checked = False
                    CircularPS.Checked = False

                    ' The same editor gets a new label here, and circular mode restores the cone
                    ' label.
                    LCIConeAngle.Text = "Pixel Side Angle [deg]"

                    setTooltip(ConeAngle, "Side angle", "=<>=", "-90", "90 deg")

                    LCIConeAngle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    LCGScanRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    LCIRotationSpeed.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

                End If

        End Select

        CheckPars()

        ' Refits the layout after items are shown or hidden.
        LayoutControl1.BestFit()

    End Sub

End Class
