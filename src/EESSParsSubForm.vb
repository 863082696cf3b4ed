''' <summary>
''' Parameter sub-form for a scanning sensor. The constructor sets display formats, range tooltips
''' and default values, and the angle fields are revalidated whenever one of them is edited or the
''' scan mode changes. Three check buttons act as mutually exclusive modes (circular, linear,
''' fixed). Choosing one unchecks the other two, relabels and shows or hides layout items, and
''' switches the ranges that CheckPars enforces. InitializeComponent must run before initFormat,
''' because initFormat works on the designer-created controls.
''' </summary>
Public Class EESSParsSubForm
    Sub New()
        InitializeComponent()
        initFormat()
    End Sub
    Private Sub initFormat()
        SetFormat(ConeAngle, "##0.00000 deg")
        SetFormat(NadirTiltAngle, "##0.00000 deg")
        SetFormat(ScanStart, "##0.00000 deg")
        SetFormat(ScanEnd, "##0.00000 deg")
        SetFormat(RotationSpeed, "##0.000 deg/s")

        setTooltip(NadirTiltAngle, "Tilt angle", "=<>=", "0", "90 deg")
        setTooltip(ConeAngle, "Cone angle", "=<>=", "0", "90 deg")
        setTooltip(ScanStart, "Scan angle", "=<>=", "0", "360 deg")
        setTooltip(ScanEnd, "Scan angle", "=<>=", "0", "360 deg")
        ConeAngle.Text = 0.ToString
        NadirTiltAngle.Text = 0.ToString
        RotationSpeed.Text = 0.ToString
        ' If the button was unchecked, this assignment raises SensorMode_CheckedChanged, which
        ' applies the circular-mode layout and tooltips.
        CircularScan.Checked = True
        ScanStart.Text = 0.ToString
        ' The defaults give a 0 to 90 deg range, which lies inside the circular-mode limits of 0
        ' to 360.
        ScanEnd.Text = 90.ToString

    End Sub
    ''' <summary>
    ''' Returns True only when every check for the active mode passes. A failure clears the result
    ''' but does not stop the remaining checks. Nadir tilt is checked against 0 to 90 in every mode.
    ''' </summary>
    Private Function CheckPars() As Boolean
        CheckPars = True
        If checkTextEditValue(NadirTiltAngle, "=<>=", 0, 90) = False Then CheckPars = False
        If CircularScan.Checked = True Then
            If checkTextEditValue(ConeAngle, "=<>=", 0, 90) = False Then CheckPars = False
            If checkTextEditValue(ScanStart, "=<>=", 0, 360) = False Then CheckPars = False
            If checkTextEditValue(ScanEnd, "=<>=", 0, 360) = False Then CheckPars = False
            ' The start/end order is compared only when both values are in range. For example, a
            ' start of 400 fails the check above, and checkStartBegin is then skipped.
            If checkTextEditValue(ScanStart, "=<>=", 0, 360) = True And checkTextEditValue(ScanEnd, "=<>=", 0, 360) = True Then
                If checkStartBegin(ScanStart, ScanEnd) = False Then CheckPars = False
            End If
        End If

        If LinearScan.Checked = True Then
            ' Linear mode uses the symmetric range of -90 to 90 for both scan limits.
            If checkTextEditValue(ScanStart, "=<>=", -90, 90) = False Then CheckPars = False
            If checkTextEditValue(ScanEnd, "=<>=", -90, 90) = False Then CheckPars = False
            If checkTextEditValue(ScanStart, "=<>=", -90, 90) = True And checkTextEditValue(ScanEnd, "=<>=", -90, 90) = True Then
                If checkStartBegin(ScanStart, ScanEnd) = False Then CheckPars = False
            End If
        End If

        ' In fixed mode ConeAngle holds the pixel side angle, and the scan range group is hidden,
        ' so ScanEnd is not checked.
        If FixedAntenna.Checked = True Then
            If checkTextEditValue(ConeAngle, "=<>=", -90, 90) = False Then CheckPars = False
            If checkTextEditValue(ScanStart, "=<>=", -90, 90) = False Then CheckPars = False
            If checkTextEditValue(ConeAngle, "=<>=", -90, 90) = False Then CheckPars = False
        End If
    End Function
    ''' <summary>
    ''' RotationSpeed is not in this list, so editing it does not trigger revalidation.
    ''' </summary>
    Private Sub Various_editValueChanged(sender As Object, e As EventArgs) Handles ScanStart.EditValueChanged, ScanEnd.EditValueChanged, ConeAngle.EditValueChanged, NadirTiltAngle.EditValueChanged
        CheckPars()
    End Sub

    Private Sub SensorMode_CheckedChanged(sender As Object, e As EventArgs) Handles CircularScan.CheckedChanged, LinearScan.CheckedChanged, FixedAntenna.CheckedChanged
        ' The sender is cast to a CheckButton and matched by control name to pick the mode branch.
        Select Case CType(sender, DevExpress.XtraEditors.CheckButton).Name
            Case CircularScan.Name
                ' Unchecking the other buttons raises this handler again for each of them. Their
                ' Checked is False, so their branch does nothing and the calls do not cascade.
                If CircularScan.Checked = True Then
                    LinearScan.Checked = False
                    FixedAntenna.Checked = False
                    LCIConeAngle.Text = "Cone Angle [deg]"
                    LCIConeAngle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    LCGScanRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    LCIRotationSpeed.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    setTooltip(ConeAngle, "Cone angle", "=<>=", "0", "90 deg")
                    setTooltip(ScanStart, "Scan angle", "=<>=", "0", "360 deg")
                    setTooltip(ScanEnd, "Scan angle", "=<>=", "0", "360 deg")
                End If
            Case LinearScan.Name
                If LinearScan.Checked = True Then
                    CircularScan.Checked = False
                    FixedAntenna.Checked = False
                    LCIConeAngle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    LCGScanRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    LCIRotationSpeed.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    setTooltip(ScanStart, "Scan angle", "=<>=", "-90", "90 deg")
                    setTooltip(ScanEnd, "Scan angle", "=<>=", "-90", "90 deg")
                End If
            Case FixedAntenna.Name
                If FixedAntenna.Checked = True Then
                    LinearScan.Checked = False
                    CircularScan.Checked = False
                    ' Only the circular branch restores the "Cone Angle" label. Linear mode hides
                    ' this item instead.
                    LCIConeAngle.Text = "Pixel Side Angle [deg]"
                    setTooltip(ConeAngle, "Side angle", "=<>=", "-90", "90 deg")
                    LCIConeAngle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    LCGScanRange.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    LCIRotationSpeed.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If
        End Select
        ' Validation reruns because the allowed ranges depend on the mode, and BestFit resizes the
        ' layout after the visibility changes.
        CheckPars()
        LayoutControl1.BestFit()

    End Sub

End Class
