''' <summary>
''' Input form for a HAPS airship's longitude, latitude, altitude and ID. The constructor builds the
''' controls, then sets their formats, defaults (0, 0, 10 km) and tooltips. Any edit to one of the
''' four inputs re-runs CheckPars, which checks each field against the same bounds its tooltip
''' states.
''' </summary>
Public Class HAPSAirshipDynForm

    Public Sub New()
        Me.InitializeComponent()
        ' Must follow InitializeComponent, because initFormat uses the controls created there.
        Me.initFormat()
    End Sub

    Private Sub initFormat()

        FormatAndConstantModule.SetFormat(Me.Longitude, "##0.00000 deg")
        FormatAndConstantModule.SetFormat(Me.Latitude, "##0.00000 deg")
        FormatAndConstantModule.SetFormat(Me.Altitude, "######0.0000 km")

        Me.Longitude.Text = 0.ToString
        Me.Latitude.Text = 0.ToString
        Me.Altitude.Text = 10.ToString
        Me.ID.Text = "HAPS AIRSHIP"

        Me.ID.ToolTip = "The ID shall be shorten than " & FormatAndConstantModule.MaxIDLength.ToString & " characters"

        ' These bounds repeat the ones in CheckPars, so change both together.
        setTooltip(Me.Longitude, "Longitude", "=<>=", "-180", "180 deg")
        setTooltip(Me.Latitude, "Latitude", "=<>=", "-90", "90 deg")
        setTooltip(Me.Altitude, "Altitude", ">=", "0 km")

    End Sub


    Private Sub Various_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Longitude.EditValueChanged, Latitude.EditValueChanged, Altitude.EditValueChanged, ID.EditValueChanged
        ' Every edit rechecks all four fields, not only the one that changed.
        CheckPars()
    End Sub

    Private Function CheckPars() As Boolean
        Dim _e As Boolean = True

        If Not checkTextEditValue(Me.Longitude, "=<>=", -180.0, 180.0) Then
            _e = False
        End If

        If Not checkTextEditValue(Me.Latitude, "=<>=", -90.0, 90.0) Then
            _e = False
        End If

        ' Altitude has only a lower bound, so ">=" is given a single limit.
        If Not checkTextEditValue(Me.Altitude, ">=", 0.0) Then
            _e = False
        End If

        If Not FormatAndConstantModule.checkLengthID(Me.ID) Then
            _e = False
        End If

        ' The checks never stop early, so every field is checked even after one fails; the result
        ' is True only if all four pass.
        Return _e
    End Function
End Class
