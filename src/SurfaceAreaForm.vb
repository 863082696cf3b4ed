' A DevExpress form for a latitude/longitude box and its surface area. With LimitedArea checked,
' the area is kept and only the end latitude is derived from it; otherwise the area is computed
' from the four bounds. initFormat sets formats, defaults and range tooltips. Each edit reruns
' CheckPars, and leaving a bound or area field reruns AdjustArea. Compute builds the box from a
' point plus southward and eastward shifts, and closing is only reported through CloseEvent.
Imports DevExpress.XtraEditors

Public Class SurfaceAreaForm
    Public Event CloseEvent(ByVal windowname As String)

    Sub New()
        InitializeComponent()

        initFormat()
    End Sub

    ''' <summary>
    ''' Numeric defaults are assigned to Text by implicit conversion. SurfaceArea starts as the
    ''' literal 10, not a value computed from the 0..10 defaults.
    ''' </summary>
    Private Sub initFormat()
        SetFormat(LongitudeStart, "##0.00000 deg")
        SetFormat(LatitudeStart, "##0.00000 deg")
        SetFormat(LongitudeEnd, "##0.00000 deg")
        SetFormat(LatitudeEnd, "##0.00000 deg")
        SetFormat(Longitude1, "##0.00000 deg")
        SetFormat(Latitude1, "##0.00000 deg")
        SetFormat(South, "######0.0000 km")
        SetFormat(East, "######0.0000 km")
        LongitudeStart.Text = 0
        LongitudeEnd.Text = 10
        LatitudeStart.Text = 0
        LatitudeEnd.Text = 10
        Longitude1.Text = 0
        Latitude1.Text = 10
        South.Text = "1"
        East.Text = "1"
        SurfaceArea.Text = 10.ToString
        setTooltip(LongitudeStart, "Longitude", "=<>=", "-180", "180 deg")
        setTooltip(LatitudeStart, "Latitude", "=<>=", "-90", "90 deg")
        setTooltip(LongitudeEnd, "Longitude", "=<>=", "-180", "180 deg")
        setTooltip(LatitudeEnd, "Latitude", "=<>=", "-90", "90 deg")
        setTooltip(Longitude1, "Longitude", "=<>=", "-180", "180 deg")
        setTooltip(Latitude1, "Latitude", "=<>=", "-90", "90 deg")
        setTooltip(South, "Shift", ">", "0 km")
        setTooltip(East, "Shift", ">", "0 km")
    End Sub

    ''' <summary>
    ''' Every field is checked without stopping at the first failure. The start/end order checks run
    ''' only when both bounds pass their range test, so an out-of-range bound is not also reported
    ''' as misordered.
    ''' </summary>
    Private Function CheckPars() As Boolean
        CheckPars = True

        If Not checkTextEditValue(LongitudeStart, "=<>=", -180, 180) Then CheckPars = False
        If Not checkTextEditValue(LongitudeEnd, "=<>=", -180, 180) Then CheckPars = False
        If Not checkTextEditValue(LatitudeStart, "=<>=", -90, 90) Then CheckPars = False
        If Not checkTextEditValue(LatitudeEnd, "=<>=", -90, 90) Then CheckPars = False

        If Not checkTextEditValue(Longitude1, "=<>=", -180, 180) Then CheckPars = False
        If Not checkTextEditValue(Latitude1, "=<>=", -90, 90) Then CheckPars = False
        If Not checkTextEditValue(South, ">", 0) Then CheckPars = False
        If Not checkTextEditValue(East, ">", 0) Then CheckPars = False

        ' And does not short-circuit, so both range checks run even when the first fails.
        If checkTextEditValue(LongitudeStart, "=<>=", -180, 180) And checkTextEditValue(LongitudeEnd, "=<>=", -180, 180) Then
            If Not checkStartBegin(LongitudeStart, LongitudeEnd) Then CheckPars = False
        End If
        If checkTextEditValue(LatitudeStart, "=<>=", -90, 90) And checkTextEditValue(LatitudeEnd, "=<>=", -90, 90) Then
            If Not checkStartBegin(LatitudeStart, LatitudeEnd) Then CheckPars = False
        End If
    End Function

    Private Sub Various_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LongitudeEnd.EditValueChanged, LatitudeEnd.EditValueChanged, LongitudeStart.EditValueChanged, LatitudeStart.EditValueChanged, East.EditValueChanged, South.EditValueChanged, Latitude1.EditValueChanged, Longitude1.EditValueChanged
        ' The result is discarded, so invalid entries never block AdjustArea or Compute.
        CheckPars()

    End Sub

    ''' <summary>
    ''' Longitude1, Latitude1, South and East are not listed, so changing them leaves the area
    ''' untouched until Compute runs.
    ''' </summary>
    Private Sub AreaModification_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles LongitudeEnd.Leave, LatitudeEnd.Leave, LongitudeStart.Leave, LatitudeStart.Leave, SurfaceArea.Leave

        AdjustArea()

    End Sub

    ''' <summary>
    ''' The local Double variables shadow the controls of the same name, which is why the fields are
    ''' reached through Me.
    ''' </summary>
    Public Sub AdjustArea()
        If LimitedArea.Checked Then
            Dim Area As Double, LongStart As Double, LongEnd As Double, LatitudeStart As Double, LatitudeEnd As Double
            Area = TextBoxToDouble(SurfaceArea.Text)
            LongStart = TextBoxToDouble(LongitudeStart.Text)
            LongEnd = TextBoxToDouble(LongitudeEnd.Text)
            LatitudeStart = TextBoxToDouble(Me.LatitudeStart.Text)
            LatitudeEnd = TextBoxToDouble(Me.LatitudeEnd.Text)

            ' In this mode only LatitudeEnd is written back; the other bounds and the area keep
            ' their text.
            CalculateCoordinatesFromArea(Area, LongStart, LongEnd, LatitudeStart, LatitudeEnd)

            Me.LatitudeEnd.Text = LatitudeEnd.ToString
        End If

        ' Checked is read again rather than using Else, so both blocks depend on its state at this
        ' moment.
        If Not LimitedArea.Checked Then
            Dim Area As Double, LongStart As Double, LongEnd As Double, LatitudeStart As Double, LatitudeEnd As Double
            LongStart = TextBoxToDouble(LongitudeStart.Text)
            LongEnd = TextBoxToDouble(LongitudeEnd.Text)
            LatitudeStart = TextBoxToDouble(Me.LatitudeStart.Text)
            LatitudeEnd = TextBoxToDouble(Me.LatitudeEnd.Text)

            CalculateSurfaceArea(LongStart, LongEnd, LatitudeStart, LatitudeEnd, Area)

            SurfaceArea.Text = Area.ToString
        End If

    End Sub

    Private Sub LimitedArea_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LimitedArea.CheckedChanged
        AdjustArea()
    End Sub

    Private Sub Closebutton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseButton.Click
        RaiseEvent CloseEvent("AREATOOL")
    End Sub

    Private Sub Compute_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Compute.Click
        ' The box is reset to the whole globe first. If LimitedArea was checked, clearing it
        ' raises CheckedChanged, which runs AdjustArea on these bounds.
        LongitudeStart.Text = -180
        LongitudeEnd.Text = 180
        Me.LatitudeStart.Text = -90
        LatitudeEnd.Text = 90
        LimitedArea.Checked = False

        Dim LongStart As Double, LatitudeStart As Double, Shift As Double, ShiftAngle As Double, ShiftLong As Double, ShiftLat As Double

        LongStart = TextBoxToDouble(Longitude1.Text)
        LatitudeStart = TextBoxToDouble(Latitude1.Text)
        Shift = TextBoxToDouble(South.Text)
        ShiftAngle = TextBoxToDouble(East.Text)

        ShiftLong = 0
        ShiftLat = 0

        CalculateCoordinatesMovingAway(LongStart, LatitudeStart, Shift, "SOUTH", ShiftLong, ShiftLat)

        ' The entered point becomes the northern edge. For example, Latitude1 = 10 and South = 1
        ' km gives LatitudeStart just below 10 and LatitudeEnd = 10.
        Me.LatitudeStart.Text = ShiftLat.ToString
        Me.LatitudeEnd.Text = LatitudeStart.ToString

        ' ShiftLong and ShiftLat are reused from the south call, but only ShiftLong is read
        ' afterwards.
        CalculateCoordinatesMovingAway(LongStart, LatitudeStart, ShiftAngle, "EAST", ShiftLong, ShiftLat)
        ' The entered longitude goes into the start field and the eastward shift result into the
        ' end field.
        LongitudeStart.Text = LongStart.ToString
        LongitudeEnd.Text = ShiftLong.ToString

        ' LimitedArea is unchecked here, so this recomputes the area from the new bounds.
        AdjustArea()
    End Sub
End Class
