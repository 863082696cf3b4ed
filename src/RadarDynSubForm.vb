''' <summary>
''' Edits a radar's ID, longitude, latitude and altitude. The constructor builds the controls, then
''' sets their display formats, defaults of "New Radar" and zero, and range tooltips. Any edit
''' re-runs the range and ID-length checks. An ID edit is also handled separately, where it toggles
''' a soft warning and swaps the tooltip.
''' </summary>
Public Class RadarDynSubForm
    Sub New()
        InitializeComponent()
        ' Must come after InitializeComponent, since it sets properties on the controls that call
        ' creates.
        initFormat()
    End Sub

    Private Sub initFormat()
        ' SET FORMATS
        SetFormat(Longitude, "##0.00000 deg")
        SetFormat(Latitude, "##0.00000 deg")
        SetFormat(Altitude, "######0.0000 km")

        ' SET DEFAULT VALUES
        ID.Text = "New Radar"
        Longitude.Text = 0.ToString()
        Latitude.Text = 0.ToString()
        Altitude.Text = 0.ToString()

        ' TOOLTIPS
        ID.ToolTip = "The ID shall be shorten than " + MaxIDLength.ToString + " characters"
        setTooltip(Longitude, "Longitude", "=<>=", "-180", "180 deg")
        setTooltip(Latitude, "Latitude", "=<>=", "-90", "90 deg")
        setTooltip(Altitude, "Altitude", ">=", "0 km")

    End Sub

    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles ID.EditValueChanged, Longitude.EditValueChanged, Latitude.EditValueChanged, Altitude.EditValueChanged
        CheckPars()
    End Sub

    ''' <summary>
    ''' No check returns early, so all four checks run on every call and the result is True only
    ''' when every one passes.
    ''' </summary>
    Private Function CheckPars() As Boolean
        ' Default is true
        CheckPars = True
        ' Now check all parameters
        If Not checkTextEditValue(Longitude, "=<>=", -180, 180) Then CheckPars = False
        If Not checkTextEditValue(Latitude, "=<>=", -90, 90) Then CheckPars = False
        If Not checkTextEditValue(Altitude, ">=", 0) Then CheckPars = False
        If Not checkLengthID(ID) Then CheckPars = False
    End Function

    Private Sub ID_EditValueChanged(sender As Object, e As EventArgs) Handles ID.EditValueChanged
        ' An ID of exactly MaxIDLength characters passes; only longer ones get the soft warning,
        ' and the tooltip is cleared once the ID fits again.
        If (ID.Text.Length > MaxIDLength) Then
            SetWarningFieldSoft(False, ID)
            ID.ToolTip = "It is suggested to shorten the ID (max 15 characters)"
        Else
            SetWarningFieldSoft(True, ID)
            ID.ToolTip = ""
        End If
    End Sub
End Class
