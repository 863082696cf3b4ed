''' <summary>
''' Collects an airplane's ID plus start and end longitude, latitude and altitude. The constructor
''' runs initFormat only after InitializeComponent has created the controls; initFormat sets display
''' formats, default values, the ID tooltip and range tooltips. Every edit to any of the seven
''' inputs calls CheckPars, which tests each field against the same bounds named in its tooltip.
''' </summary>
Public Class AirplaneDynSubForm

#Region "Class Constructor"
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call initFormat() ' utility
    End Sub
#End Region
#Region "Initialize format"
    Private Sub initFormat()

        ' set format 
        SetFormat(LongitudeStart, "##0.00000 deg")
        SetFormat(LatitudeStart, "##0.00000 deg")
        SetFormat(AltitudeStart, "######0.0000 km")
        SetFormat(LongitudeEnd, "##0.00000 deg")
        SetFormat(LatitudeEnd, "##0.00000 deg")
        SetFormat(AltitudeEnd, "######0.0000 km")

        ' default value 
        LongitudeStart.Text = 0.ToString
        LatitudeStart.Text = 0.ToString
        AltitudeStart.Text = 0.ToString
        ' The end point defaults to 10 in each field, so the default route runs from (0 deg, 0
        ' deg, 0 km) to (10 deg, 10 deg, 10 km), inside every range CheckPars enforces.
        LongitudeEnd.Text = 10.ToString
        LatitudeEnd.Text = 10.ToString
        AltitudeEnd.Text = 10.ToString

        ' max name len 
        ID.Text = "New Airplane"
        ID.ToolTip = "The ID shall be shorten than " & MaxIDLength.ToString & " characters"

        ' help controls Position 
        Call setTooltip(LongitudeStart, "Longitude", "=<>=", "-180", "180 deg")
        ' These bounds repeat the ones passed to checkTextEditValue in CheckPars, so a change to a
        ' range must be made in both places.
        Call setTooltip(LatitudeStart, "Latitude", "=<>=", "-90", "90 deg")
        Call setTooltip(AltitudeStart, "Altitude", ">=", "0 km")
        Call setTooltip(LongitudeEnd, "Longitude", "=<>=", "-180", "180 deg")
        Call setTooltip(LatitudeEnd, "Latitude", "=<>=", "-90", "90 deg")
        Call setTooltip(AltitudeEnd, "Altitude", ">=", "0 km")

    End Sub

#End Region
#Region "Changed Events"
    Private Sub Various_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LongitudeStart.EditValueChanged, ID.EditValueChanged, LatitudeStart.EditValueChanged, AltitudeStart.EditValueChanged, LongitudeEnd.EditValueChanged, LatitudeEnd.EditValueChanged, AltitudeEnd.EditValueChanged
        Call CheckPars()
    End Sub
#End Region
#Region "Check routine"
    Private Function CheckPars() As Boolean

        ' Starts True, and no check exits early, so all seven checks run; for example, a start
        ' latitude of 95 falls outside -90 to 90 and the result is False.
        CheckPars = True

        ' check edits values 
        If Not checkTextEditValue(LongitudeStart, "=<>=", -180, 180) Then
            CheckPars = False
        End If
        If Not checkTextEditValue(LatitudeStart, "=<>=", -90, 90) Then
            CheckPars = False
        End If
        If Not checkTextEditValue(AltitudeStart, ">=", 0) Then
            CheckPars = False
        End If
        If Not checkTextEditValue(LongitudeEnd, "=<>=", -180, 180) Then
            CheckPars = False
        End If
        If Not checkTextEditValue(LatitudeEnd, "=<>=", -90, 90) Then
            CheckPars = False
        End If
        If Not checkTextEditValue(AltitudeEnd, ">=", 0) Then
            CheckPars = False
        End If
        If Not checkLengthID(ID) Then
            CheckPars = False
        End If

    End Function
#End Region

End Class
