' Plots antenna gain patterns for the victim receiver, the victim transmitter and each interferer
' transmitter. The pattern data comes from the first VTVRLink row and the ITIRLink rows of
' MainForm's DSclean dataset. InitAntennaChart first resets the held series and antennas. It then
' builds one chart series plus one AntennaCls for each non-empty pattern name and gives every
' antenna the same frequency, taken from the victim side. It then calls InitView to style the axes
' and UpdateAntennaGain to sample each pattern. The close button only raises CloseEvent, leaving
' the actual closing to whoever listens.
Imports DevExpress.XtraCharts

Public Class AntennaPatternPre
    'Variables section
    Private VRAntenna As AntennaCls
    Private VTAntenna As AntennaCls
    ''' <summary>
    ''' Filled in step with ITSeriesList, one entry per plotted interferer, so equal indexes in the
    ''' two lists refer to the same interferer.
    ''' </summary>
    Private ITAntenna As List(Of AntennaCls) = New List(Of AntennaCls)
    ''' <summary>
    ''' Copied from InterfererFormObject on each init, and the loop reads that many ITIRLink rows,
    ''' so the table must hold at least this many rows.
    ''' </summary>
    Private NumberOfInterferer As Integer = 0 'Number of Interferer
    Private VTSeries As Series
    Private VRSeries As Series
    Private ITSeriesList As List(Of Series) = New List(Of Series)
    ''' <summary>
    ''' A field rather than a local, so it keeps the previous run's value when the player type
    ''' matches neither Case.
    ''' </summary>
    Private Frequency As Double
    Public Event CloseEvent(ByVal windowName As String)

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Can be called again on the same chart, because all held series, antennas and chart series
    ''' are cleared before rebuilding.
    ''' </summary>
    Public Sub InitAntennaChart(ByRef MainFormObj As MainForm)
        'Initialize color list
        initColorList()

        'Init chart properties
        AntennaChart.RefreshDataOnRepaint = False
        AntennaChart.CacheToMemory = True
        AntennaChart.RuntimeHitTesting = False

        'Clear data
        If ITAntenna.Count > 0 Then
            ITAntenna.Clear()
        End If
        If ITSeriesList.Count > 0 Then
            ITSeriesList.Clear()
        End If
        If Not VRSeries Is Nothing Then
            VRSeries = Nothing
        End If
        If Not VTSeries Is Nothing Then
            VTSeries = Nothing
        End If
        If AntennaChart.Series.Count > 0 Then
            AntennaChart.Series.Clear()
        End If
        AntennaChart.Series.BeginUpdate()

        ' Player types not listed here add no victim series and leave Frequency unchanged,
        ' although interferers are still plotted with it.
        Select Case MainFormObj.VictimFormObject.VRPlayerType
            Case "SAT", "EXT", "ES"
                ' For these types the frequency is parsed from the victim transmitter's form text
                ' box rather than read from the dataset row.
                Frequency = TextBoxToDouble(MainFormObj.VictimFormObject.VTMainFormObject.TXPars.Frequency.Text)
                Dim SeriesTitle As String

                'Create Victim RX series
                If STRParameterToString(MainFormObj.DSclean.Tables.Item("VTVRLink").Rows(0), "RXAntennaPattern") <> "" Then
                    SeriesTitle = "Victim RX     - " & STRParameterToString(MainFormObj.DSclean.Tables.Item("VTVRLink").Rows(0), "RXAntennaPattern")
                    VRSeries = New Series(SeriesTitle, ViewType.Line)
                    AntennaChart.Series.Add(VRSeries)
                    VRSeries.View.Color = ColorVR

                    'Make VR Antenna Pattern
                    VRAntenna = New AntennaCls(MainFormObj.DSclean.Tables.Item("VTVRLink").Rows(0), "RX")
                    VRAntenna.SetFrequency(Frequency)
                End If

                'Create Victim TX series
                If STRParameterToString(MainFormObj.DSclean.Tables.Item("VTVRLink").Rows(0), "TXAntennaPattern") <> "" And Not (STRParameterToBOOLEAN(MainFormObj.DSclean.Tables.Item("VTVRLink").Rows(0), "RXIFIC")) Then
                    SeriesTitle = "Victim TX     - " & STRParameterToString(MainFormObj.DSclean.Tables.Item("VTVRLink").Rows(0), "TXAntennaPattern")
                    VTSeries = New Series(SeriesTitle, ViewType.Line)
                    AntennaChart.Series.Add(VTSeries)
                    VTSeries.View.Color = ColorVT

                    'Make VT Antenna Pattern
                    VTAntenna = New AntennaCls(MainFormObj.DSclean.Tables.Item("VTVRLink").Rows(0), "TX")
                    VTAntenna.SetFrequency(Frequency)
                End If

            Case "PS", "RADAR", "FSS"
                ' The victim row holds the frequency of the sensor, the radar or the FSS receiver alike.
                Frequency = DBLParameterToDBL(MainFormObj.DSclean.Tables.Item("VTVRLink").Rows(0), "Frequency")
                If STRParameterToString(MainFormObj.DSclean.Tables.Item("VTVRLink").Rows(0), "RXAntennaPattern") <> "" Then
                    Dim SeriesTitle As String

                    SeriesTitle = "Victim RX     - " & STRParameterToString(MainFormObj.DSclean.Tables.Item("VTVRLink").Rows(0), "RXAntennaPattern")

                    VRSeries = New Series(SeriesTitle, ViewType.Line)

                    AntennaChart.Series.Add(VRSeries)
                    VRSeries.View.Color = ColorVR

                    'Make VR Antenna Pattern
                    VRAntenna = New AntennaCls(MainFormObj.DSclean.Tables.Item("VTVRLink").Rows(0), "RX")
                    VRAntenna.SetFrequency(Frequency)
                End If

        End Select

        'Create Interferer TX series
        NumberOfInterferer = MainFormObj.InterfererFormObject.NumberOfInterferer

        Dim SeriesTitleINT As String
        For I As Integer = 0 To NumberOfInterferer - 1
            ' Interferers with no pattern name are skipped, so the list index can differ from I.
            ' The title and colour still use I: with I = 2 the title starts "Interferer 003" and
            ' getColor(2) picks the colour.
            If STRParameterToString(MainFormObj.DSclean.Tables.Item("ITIRLink").Rows(I), "TXAntennaPattern") <> "" Then
                SeriesTitleINT = "Interferer " & (I + 1).ToString("000") & " - " & STRParameterToString(MainFormObj.DSclean.Tables.Item("ITIRLink").Rows(I), "TXAntennaPattern")
                ITSeriesList.Add(New Series(SeriesTitleINT, ViewType.Line))
                AntennaChart.Series.Add(ITSeriesList.Item(ITSeriesList.Count - 1))
                ITSeriesList.Item(ITSeriesList.Count - 1).View.Color = getColor(I)
                ITAntenna.Add(New AntennaCls(MainFormObj.DSclean.Tables.Item("ITIRLink").Rows(I), "TX"))
                ' Every interferer is evaluated at the victim-derived Frequency, not at a
                ' frequency of its own.
                ITAntenna.Item(ITAntenna.Count - 1).SetFrequency(Frequency)
            End If
        Next

        ' The series must exist before InitView runs, because InitView styles the axes only when
        ' the chart holds at least one series.
        AntennaChart.Series.EndUpdate()


        'Init View
        InitView()

        AntennaChart.Series.BeginUpdate()

        'Draw
        If Not VRSeries Is Nothing Then
            UpdateAntennaGain(VRSeries, VRAntenna)
        End If

        If Not VTSeries Is Nothing Then
            UpdateAntennaGain(VTSeries, VTAntenna)
        End If

        For I As Integer = 0 To ITSeriesList.Count - 1
            ' ITAntenna.Item(I) is the antenna created together with this series, relying on the
            ' two lists being appended in step.
            If Not ITSeriesList.Item(I) Is Nothing Then
                UpdateAntennaGain(ITSeriesList.Item(I), ITAntenna.Item(I))
            End If
        Next
        AntennaChart.Series.EndUpdate()
    End Sub

    Private Sub InitView()
        If AntennaChart.Series.Count > 0 Then

            Dim diagram As XYDiagram = AntennaChart.Diagram

            'Draw Axis X
            diagram.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
            diagram.AxisX.Title.Alignment = StringAlignment.Center
            diagram.AxisX.Title.Text = "Angle off-set [deg]"
            diagram.AxisX.Title.Font = New Font("Tahoma", 10)

            diagram.EnableAxisXZooming = True
            diagram.AxisX.WholeRange.Auto = False


            diagram.AxisX.VisualRange.Auto = True
            ' Side margins set to zero make the curves start and end exactly at the axis edges, at
            ' 0 and 180 degrees.
            diagram.AxisX.WholeRange.AutoSideMargins = False
            diagram.AxisX.VisualRange.AutoSideMargins = False
            diagram.AxisX.WholeRange.SideMarginsValue = 0
            diagram.AxisX.VisualRange.SideMarginsValue = 0

            diagram.AxisX.WholeRange.Auto = True
            diagram.AxisX.VisualRange.Auto = True
            diagram.AxisX.GridLines.Visible = True
            'Draw Axis Y
            diagram.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
            diagram.AxisY.Title.Alignment = StringAlignment.Center
            diagram.AxisY.Title.Text = "Gain [dBi]"
            diagram.AxisY.Title.Font = New Font("Tahoma", 10)
            diagram.AxisY.WholeRange.Auto = True
            AntennaChart.Legend.UseCheckBoxes = True


            diagram.EnableAxisXScrolling = True
            diagram.EnableAxisYZooming = True
            diagram.EnableAxisYScrolling = True
            diagram.EnableAxisYZooming = True

            AntennaChart.CrosshairOptions.ShowArgumentLabels = False
            AntennaChart.CrosshairOptions.ShowValueLabels = False
            AntennaChart.CrosshairOptions.ShowValueLine = False
            AntennaChart.CrosshairOptions.ShowArgumentLine = True

            diagram.AxisX.CrosshairAxisLabelOptions.BackColor = Color.Green

            AntennaChart.CrosshairOptions.ArgumentLineColor = Color.Green
            AntennaChart.CrosshairOptions.ValueLineColor = Color.Green
            ' The crosshair header shows the hovered argument, the angle in degrees, with two
            ' decimals.
            AntennaChart.CrosshairOptions.GroupHeaderPattern = "Angle: {A:####0.00 deg}"

        End If

    End Sub

    ''' <summary>
    ''' Restyles the series as a dashed line with tiny markers and sets its crosshair label from the
    ''' series name. It replaces any existing points with a fresh sampling of the antenna's gain.
    ''' </summary>
    Private Sub UpdateAntennaGain(ByRef SeriesObj As Series, ByVal AntennaObj As AntennaCls)
        Dim angle As Double
        Dim gain As Double
        Dim LineSeriesViewObj As LineSeriesView
        LineSeriesViewObj = TryCast(SeriesObj.View, LineSeriesView)
        If Not (LineSeriesViewObj Is Nothing) Then
            LineSeriesViewObj.LineStyle.DashStyle = DashStyle.Dash
            LineSeriesViewObj.LineMarkerOptions.Size = 1
        End If
        SeriesObj.CrosshairLabelPattern = SeriesObj.Name & " Gain: {V:###0.00 dBi}"

        SeriesObj.Points.Clear()
        ' When the gain at zero offset equals -99, the series is left empty after the Clear above.
        If AntennaObj.getGain(0) <> -99 Then
            ' 180 / 0.2 = 900, so A runs 0 to 900, giving 901 samples 0.2 degrees apart. For A =
            ' 450, A / 5 = 90 degrees, which is converted to about 1.5708 radians for getGain and
            ' back to 90 for the point argument.
            For A As Integer = 0 To 180 / 0.2 Step 1
                angle = (A / 5) / (180 / Math.PI)
                gain = AntennaObj.getGain(angle)
                SeriesObj.Points.Add(New SeriesPoint(angle * (180 / Math.PI), New Double() {gain}))
            Next

        End If

    End Sub

    Private Sub CloseAntennaPatternPre_Click(sender As Object, e As EventArgs) Handles CloseAntennaPatternPre.Click
        ' Listeners tell this window apart by the fixed name "ANTENNAPATTERNPRE".
        RaiseEvent CloseEvent("ANTENNAPATTERNPRE")
    End Sub

End Class
