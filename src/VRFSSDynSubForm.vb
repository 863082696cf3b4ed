' Sets display formats, default values and range tooltips for the longitude, latitude and altitude
' editors and a default name in the ID editor. It then re-validates all four fields whenever any
' of them changes.
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI

Public Class VRFSSDynSubForm
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call initFormat()

    End Sub

    Private Sub initFormat()

        Call SetFormat(Longitude, "##0.00000 deg")
        Call SetFormat(Latitude, "##0.00000 deg")
        Call SetFormat(Altitude, "######0.0000 km")

        ID.Text = "New Fixed Service Station"

        Longitude.Text = CStr(0)
        Latitude.Text = CStr(0)
        Altitude.Text = CStr(0)

        Call setTooltip(Longitude, "Longitude", "=<>=", "-180", "180 deg")
        Call setTooltip(Latitude, "Latitude", "=<>=", "-90", "90 deg")
        Call setTooltip(Altitude, "Altitude", ">=", "0 km")

    End Sub

    ''' <summary>
    ''' One handler serves all four editors, so an edit to any field re-runs every check; the
    ''' Boolean that CheckPars returns is discarded here.
    ''' </summary>
    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles Longitude.EditValueChanged, Latitude.EditValueChanged, Altitude.EditValueChanged, ID.EditValueChanged

        Call CheckPars()

    End Sub

    Private Function CheckPars() As Boolean

        ' Each check runs even after an earlier one fails, and the result stays True only if all
        ' four pass.
        Dim Validated As Boolean = True

        If (checkTextEditValue(Longitude, "=<>=", -180, 180) = False) Then
            Validated = False
        End If

        If (checkTextEditValue(Latitude, "=<>=", -90, 90) = False) Then
            Validated = False
        End If

        ' Altitude has only a lower bound of 0, matching its tooltip.
        If (checkTextEditValue(Altitude, ">=", 0) = False) Then
            Validated = False
        End If

        If (checkLengthID(ID) = False) Then
            Validated = False
        End If

        CheckPars = Validated

    End Function

End Class
