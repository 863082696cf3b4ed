' Manages three single-point marker series on a DevExpress chart and keeps them in step with their
' own edit controls. InitMarker must run first: it creates the series, adds them to the chart,
' gives each one point, and fills the controls with defaults. After that, every change event on
' the controls funnels into UpdateMarker, which copies position, color and shape onto each enabled
' series and hides the others. The isInitialized flag shared between them keeps UpdateMarker inert
' until setup has finished.
Imports DevExpress.XtraCharts

''' <summary>
''' Holds one series per marker slot; slots 1, 2 and 3 are handled by identical, separately written
''' code paths, so a change to one slot usually needs repeating for the other two.
''' </summary>
Public Class InterferenceMarker
    ''' <summary>
    ''' Set to True only as the last step of InitMarker; UpdateMarker checks it so that events
    ''' raised while InitMarker is still assigning control values cannot touch series that are not
    ''' fully set up.
    ''' </summary>
    Private isInitialized As Boolean = False
    ''' <summary>
    ''' Assigned only in InitMarker, so they are Nothing until it has run.
    ''' </summary>
    Private SeriesMark1, SeriesMark2, SeriesMark3 As Series
    Dim ChartObj As ChartControl
    ''' <summary>
    ''' Raised only by MarginButton; this class does no other work for it, so subscribers supply the
    ''' behaviour.
    ''' </summary>
    Public Event MarginEvent()
    ''' <summary>
    ''' The chart reference is kept so addMarker can add the same three series objects to it again
    ''' later.
    ''' </summary>
    Public Sub InitMarker(ByRef chart As ChartControl)
        Me.ChartObj = chart
        Me.SeriesMark1 = New Series("Mark 1", ViewType.Point)
        Me.SeriesMark2 = New Series("Mark 2", ViewType.Point)
        Me.SeriesMark3 = New Series("Mark 3", ViewType.Point)
        Me.ChartObj.Series.AddRange(New Series() {SeriesMark1, SeriesMark2, SeriesMark3})

        Me.SeriesMark1.ArgumentScaleType = ScaleType.Numerical
        Me.SeriesMark1.ArgumentDataMember = "Y"
        Me.SeriesMark1.ValueScaleType = ScaleType.Numerical
        Me.SeriesMark1.ValueDataMembers.AddRange(New String() {"X"})

        Me.SeriesMark2.ArgumentScaleType = ScaleType.Numerical
        Me.SeriesMark2.ArgumentDataMember = "Y"
        Me.SeriesMark2.ValueScaleType = ScaleType.Numerical
        Me.SeriesMark2.ValueDataMembers.AddRange(New String() {"X"})

        Me.SeriesMark3.ArgumentScaleType = ScaleType.Numerical
        Me.SeriesMark3.ArgumentDataMember = "Y"
        Me.SeriesMark3.ValueScaleType = ScaleType.Numerical
        Me.SeriesMark3.ValueDataMembers.AddRange(New String() {"X"})

        Me.SeriesMark1.ShowInLegend = False
        Me.SeriesMark2.ShowInLegend = False
        Me.SeriesMark3.ShowInLegend = False

        ' Default state for each slot is position 0 and 1, dark blue, the placeholder label text
        ' and a Circle marker.
        SetFormat(Me.X1, "###0.00")
        SetFormat(Me.X2, "###0.00")
        SetFormat(Me.X3, "###0.00")
        SetFormat(Me.Y1, "##0.0000")
        SetFormat(Me.Y2, "##0.0000")
        SetFormat(Me.Y3, "##0.0000")
        Me.X1.Text = (0).ToString()
        Me.X2.Text = (0).ToString()
        Me.X3.Text = (0).ToString()
        Me.Y1.Text = (1).ToString()
        Me.Y2.Text = (1).ToString()
        Me.Y3.Text = (1).ToString()
        Me.Color1.Color = Drawing.Color.DarkBlue
        Me.Color2.Color = Drawing.Color.DarkBlue
        Me.Color3.Color = Drawing.Color.DarkBlue
        Me.Label1.Text = "write the label"
        Me.Label2.Text = "write the label"
        Me.Label3.Text = "write the label"


        Dim Mark1 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint(0, New Double(0) {})
        ' Each series gets exactly one point holding a one-element value array; UpdateMarker
        ' relies on this by writing Points(0) and Values(0) directly, so removing or reordering
        ' points here would break it.
        Me.SeriesMark1.Points.Add(New DevExpress.XtraCharts.SeriesPoint(0, New Double(0) {}))
        Me.SeriesMark1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.True
        Me.SeriesMark1.Label.LineVisibility = DevExpress.Utils.DefaultBoolean.False
        ' The cast to PointSeriesView holds because the series was created with ViewType.Point; a
        ' solid fill makes the marker colour set by UpdateMarker cover the whole marker shape.
        CType(CType(Me.SeriesMark1.View, PointSeriesView).PointMarkerOptions.FillStyle, FillStyle2D).FillMode = FillMode.Solid

        Me.SeriesMark2.Points.Add(New DevExpress.XtraCharts.SeriesPoint(0, New Double(0) {}))
        Me.SeriesMark2.LabelsVisibility = DevExpress.Utils.DefaultBoolean.True
        Me.SeriesMark2.Label.LineVisibility = DevExpress.Utils.DefaultBoolean.False
        CType(CType(Me.SeriesMark2.View, PointSeriesView).PointMarkerOptions.FillStyle, FillStyle2D).FillMode = FillMode.Solid

        Me.SeriesMark3.Points.Add(New DevExpress.XtraCharts.SeriesPoint(0, New Double(0) {}))
        Me.SeriesMark3.LabelsVisibility = DevExpress.Utils.DefaultBoolean.True
        Me.SeriesMark3.Label.LineVisibility = DevExpress.Utils.DefaultBoolean.False
        CType(CType(Me.SeriesMark3.View, PointSeriesView).PointMarkerOptions.FillStyle, FillStyle2D).FillMode = FillMode.Solid

        ' Markers start hidden and appear only once their checkbox is checked and UpdateMarker
        ' runs.
        Me.SeriesMark1.Visible = False
        Me.SeriesMark2.Visible = False
        Me.SeriesMark3.Visible = False

        ' Setting the selected kind may raise Kind_EditValueChanged, which is harmless here
        ' because isInitialized is still False.
        Me.Kind1.SelectedItem = "Circle"
        Me.Kind2.SelectedItem = "Circle"
        Me.Kind3.SelectedItem = "Circle"
        isInitialized = True
    End Sub
    ''' <summary>
    ''' Adds the three existing series objects, not new ones, so their points and settings carry
    ''' over; it depends on InitMarker having run first.
    ''' </summary>
    Public Sub addMarker()
        Me.ChartObj.Series.AddRange(New Series() {SeriesMark1, SeriesMark2, SeriesMark3})
    End Sub
    ''' <summary>
    ''' Each slot is handled independently: checked slots are shown and refreshed from their
    ''' controls, unchecked slots are only hidden and keep their last position, colour and kind.
    ''' </summary>
    Public Sub UpdateMarker()
        If isInitialized Then
            If Me.MarkerBtn1.Checked = True Then
                Me.SeriesMark1.Visible = True
                ' The point's argument is taken from X1 and its value from Y1, for example X1
                ' "2.50" and Y1 "0.7500" place the marker at argument 2.5, value 0.75.
                Me.SeriesMark1.Points(0).NumericalArgument = TextBoxToDouble(Me.X1.Text)
                Me.SeriesMark1.Points(0).Values(0) = TextBoxToDouble(Me.Y1.Text)
                Me.SeriesMark1.View.Color = Me.Color1.Color
                ' Only these five exact strings are matched; any other selected item leaves the
                ' marker kind as it was before.
                If Me.Kind1.SelectedItem.ToString = "Diamond" Then CType(Me.SeriesMark1.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Diamond
                If Me.Kind1.SelectedItem.ToString = "Circle" Then CType(Me.SeriesMark1.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Circle
                If Me.Kind1.SelectedItem.ToString = "Cross" Then CType(Me.SeriesMark1.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Cross
                If Me.Kind1.SelectedItem.ToString = "Square" Then CType(Me.SeriesMark1.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Square
                If Me.Kind1.SelectedItem.ToString = "Triangle" Then CType(Me.SeriesMark1.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Triangle

            Else
                Me.SeriesMark1.Visible = False
            End If

            If Me.MarkerBtn2.Checked = True Then
                Me.SeriesMark2.Visible = True
                Me.SeriesMark2.Points(0).NumericalArgument = TextBoxToDouble(Me.X2.Text)
                Me.SeriesMark2.Points(0).Values(0) = TextBoxToDouble(Me.Y2.Text)
                Me.SeriesMark2.View.Color = Me.Color2.Color
                If Me.Kind2.SelectedItem.ToString = "Diamond" Then CType(Me.SeriesMark2.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Diamond
                If Me.Kind2.SelectedItem.ToString = "Circle" Then CType(Me.SeriesMark2.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Circle
                If Me.Kind2.SelectedItem.ToString = "Cross" Then CType(Me.SeriesMark2.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Cross
                If Me.Kind2.SelectedItem.ToString = "Square" Then CType(Me.SeriesMark2.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Square
                If Me.Kind2.SelectedItem.ToString = "Triangle" Then CType(Me.SeriesMark2.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Triangle

            Else
                Me.SeriesMark2.Visible = False
            End If

            If Me.MarkerBtn3.Checked = True Then
                Me.SeriesMark3.Visible = True
                Me.SeriesMark3.Points(0).NumericalArgument = TextBoxToDouble(Me.X3.Text)
                Me.SeriesMark3.Points(0).Values(0) = TextBoxToDouble(Me.Y3.Text)
                Me.SeriesMark3.View.Color = Me.Color3.Color
                If Me.Kind3.SelectedItem.ToString = "Diamond" Then CType(Me.SeriesMark3.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Diamond
                If Me.Kind3.SelectedItem.ToString = "Circle" Then CType(Me.SeriesMark3.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Circle
                If Me.Kind3.SelectedItem.ToString = "Cross" Then CType(Me.SeriesMark3.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Cross
                If Me.Kind3.SelectedItem.ToString = "Square" Then CType(Me.SeriesMark3.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Square
                If Me.Kind3.SelectedItem.ToString = "Triangle" Then CType(Me.SeriesMark3.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Triangle
            Else
                Me.SeriesMark3.Visible = False
            End If

        End If
    End Sub
    ''' <summary>
    ''' Every handler below simply re-runs UpdateMarker for all three slots, whichever control
    ''' fired.
    ''' </summary>
    Private Sub MarkerBtn_CheckedChanged(sender As Object, e As EventArgs) Handles MarkerBtn1.CheckedChanged, MarkerBtn3.CheckedChanged, MarkerBtn2.CheckedChanged
        UpdateMarker()
    End Sub
    Private Sub Pos_Leave(sender As Object, e As EventArgs) Handles X1.Leave, X2.Leave, X3.Leave, Y1.Leave, Y2.Leave, Y3.Leave
        UpdateMarker()
    End Sub
    Private Sub Color_Leave(sender As Object, e As EventArgs) Handles Color1.Leave, Color2.Leave, Color3.Leave
        UpdateMarker()
    End Sub
    Private Sub Label_Leave(sender As Object, e As EventArgs) Handles Label1.Leave, Label2.Leave, Label3.Leave
        UpdateMarker()
    End Sub
    Private Sub Kind_EditValueChanged(sender As Object, e As EventArgs) Handles Kind1.EditValueChanged, Kind2.EditValueChanged, Kind3.EditValueChanged
        UpdateMarker()
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles MarginButton.Click
        RaiseEvent MarginEvent()
    End Sub
    Private Sub Color_EditValueChanged(sender As Object, e As EventArgs) Handles Color1.EditValueChanged, Color2.EditValueChanged, Color3.EditValueChanged
        UpdateMarker()
    End Sub
    ''' <summary>
    ''' Unchecking each button raises its CheckedChanged event when the value actually changes,
    ''' which runs UpdateMarker and hides the corresponding series.
    ''' </summary>
    Public Sub DisableAll()
        Me.MarkerBtn1.Checked = False
        Me.MarkerBtn2.Checked = False
        Me.MarkerBtn3.Checked = False
    End Sub
End Class
