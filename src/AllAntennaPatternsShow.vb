' Plots gain against off-axis angle from 0 to 90 degrees for a fixed list of antenna pattern names
' in a DevExpress chart. The plot uses the frequency, diameter, efficiency, surface accuracy,
' LN672 and LF672 values typed into the form. Construction sets defaults and adds one line series
' per pattern name. It then fills every series once through UpdateValues and writes the sampled
' gains to AntennaPattern.txt. Each series is filled by building a one-row table for AntennaCls
' and sampling its getGain. Leaving the diameter or frequency box recomputes maximum gain, leaving
' the gain box recomputes diameter, and the button redraws all series.
Imports DevExpress.XtraCharts
Imports System.ComponentModel
Public Class AllAntennaPatternsShow
    ''' <summary>
    ''' One series per AddantennaSeries call, in call order; on the first UpdateValues run, each
    ''' index here matches that series' samples in patternGrid.
    ''' </summary>
    Private PatternSeriesList As New List(Of Series)
    Private owrite As System.IO.StreamWriter
    ''' <summary>
    ''' Holds 361 gains per series, appended by UpdateAntennaGain and never cleared here, so each
    ''' UpdateValues call adds another PatternSeriesList.Count arrays after the earlier ones.
    ''' </summary>
    Private patternGrid As New List(Of Double())

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        InitAntennaChart()

    End Sub
    Public Sub InitAntennaChart()

        initColorList()
        AntennaChart.RefreshDataOnRepaint = False
        AntennaChart.CacheToMemory = True
        AntennaChart.RuntimeHitTesting = False

        SetFormat(Frequency, "##0.000000 GHz")
        SetFormat(MaxGain, "#0.00 dBi")
        SetFormat(Diameter, "###0.00 m")
        SetFormat(Efficiency, "#00 \%")
        Frequency.Text = "8.4"
        Diameter.Text = "1"
        Efficiency.Text = "90"
        ' Derives the gain box from the default diameter, efficiency and frequency set just above,
        ' so it must follow them.
        UpdateMaxGain()
        SurfaceAccuracy.Text = "1"
        LN672.Text = "10"
        LF672.Text = "0"
        ' Relative path, so the file is created in the process working directory and replaced on
        ' each construction of the form.
        owrite = New System.IO.StreamWriter("AntennaPattern.txt")

        ' Each name becomes the TXAntennaPattern value handed to that series' AntennaCls.
        AddantennaSeries("Parabolic-APP 7 / Annex 6")
        AddantennaSeries("Parabolic-APP 7 / Annex 3")
        AddantennaSeries("Parabolic-APP 8 / Annex 3")
        AddantennaSeries("Parabolic-F.699")
        AddantennaSeries("Parabolic-F.699-3dB")
        AddantennaSeries("Parabolic-F.1245")
        AddantennaSeries("Parabolic-S.465")
        AddantennaSeries("Parabolic-32-25log(phi)")
        AddantennaSeries("Parabolic-S.580")
        AddantennaSeries("Parabolic-S.1428")
        AddantennaSeries("Parabolic-SA.1811p")
        AddantennaSeries("Parabolic-SA.1811a")
        AddantennaSeries("Parabolic-RS.1813a")
        AddantennaSeries("Parabolic-RS.1813p")
        AddantennaSeries("Parabolic-Hibleo-2")
        AddantennaSeries("Parabolic-S.672")
        AddantennaSeries("Phased Array HAPS")
        AddantennaSeries("RotatingAntenna")
        AddantennaSeries("F.1336 Toroidal")
        AddantennaSeries("F.1336 low gain directional")
        AddantennaSeries("Toroid")
        AddantennaSeries("Shaped")
        AddantennaSeries("Cardioid")
        AddantennaSeries("Automotive-Radar")
        AddantennaSeries("Omnidirectional")
        AddantennaSeries("Parabolic-special")

        AntennaChart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True

        InitView()


        ' Fills every series and patternGrid; the export below reads patternGrid, so this must run
        ' first. All series are then left unchecked in the legend until the user ticks them.
        UpdateValues()
        For i As Integer = 0 To PatternSeriesList.Count - 1 Step 1
            PatternSeriesList(i).CheckedInLegend = False
        Next
        Dim str As String = ""
        For i As Integer = 0 To patternGrid.Count - 1 Step 1
            str = str & PatternSeriesList(i).Name & " "
        Next
        owrite.WriteLine(str)
        ' Each row holds, for every pattern, the sample index j followed by its gain; the angle is
        ' j/4 degrees, e.g. j = 100 is 25 degrees.
        For j As Integer = 0 To 360 Step 1
            str = ""
            For i As Integer = 0 To patternGrid.Count - 1 Step 1

                str = str & j.ToString & " " & patternGrid(i)(j).ToString(culture_enUS) & " "
            Next
            owrite.WriteLine(str)
        Next
        owrite.Close()
    End Sub

    Private Sub AddantennaSeries(ByVal PatternName As String)
        PatternSeriesList.Add(New Series(PatternName, ViewType.Line))
        PatternSeriesList(PatternSeriesList.Count - 1).CheckableInLegend = True

        AntennaChart.Series.Add(PatternSeriesList(PatternSeriesList.Count - 1))

    End Sub

    Private Sub InitView()
        Dim diagram As XYDiagram = CType(AntennaChart.Diagram, XYDiagram)
        diagram.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        diagram.AxisX.Title.Alignment = System.Drawing.StringAlignment.Center
        diagram.AxisX.Title.Text = "Angle off-set [deg]"
        diagram.AxisX.Title.Font = New Font("Tahoma", 10)
        diagram.EnableAxisXZooming = True
        ' The whole range is pinned to 0–90 degrees, the span UpdateAntennaGain samples, so X
        ' zooming stays inside the computed data.
        diagram.AxisX.WholeRange.Auto = False
        diagram.AxisX.VisualRange.Auto = True

        diagram.AxisX.VisualRange.MaxValue = 90
        diagram.AxisX.VisualRange.MinValue = 0
        diagram.AxisX.WholeRange.MaxValue = 90
        diagram.AxisX.WholeRange.MinValue = 0


        diagram.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        diagram.AxisY.Title.Alignment = System.Drawing.StringAlignment.Center
        diagram.AxisY.Title.Text = "Gain [dB]"
        diagram.AxisY.Title.Font = New Font("Tahoma", 10)

        AntennaChart.Legend.UseCheckBoxes = True
        diagram.EnableAxisXScrolling = False

        diagram.EnableAxisYZooming = False
        diagram.EnableAxisYScrolling = False
        diagram.EnableAxisYZooming = False
        diagram.AxisX.GridLines.Visible = True

    End Sub
    Private Sub UpdateAntennaGain(SeriesObj As Series)
        ' Column names carry the TX prefix passed to AntennaCls below; TXUDAPointing, TXUserAngle
        ' and TXUserGain are left empty. Rows.Add("") puts an empty string in the first column,
        ' TXGainMaxdB, which is overwritten below.
        Dim TempTable As DataTable = New DataTable
        TempTable.Columns.Add("TXGainMaxdB")
        TempTable.Columns.Add("TXDiameter")
        TempTable.Columns.Add("TXEfficiency")
        TempTable.Columns.Add("TXAntennaPattern")
        TempTable.Columns.Add("TXUDAPointing")
        TempTable.Columns.Add("TXLN")
        TempTable.Columns.Add("TXLF")
        TempTable.Columns.Add("TXSurfaceAccuracy")
        TempTable.Columns.Add("TXUserAngle")
        TempTable.Columns.Add("TXUserGain")
        TempTable.Rows.Add("")
        TempTable.Rows(0)("TXDiameter") = TextBoxToDouble(Diameter.Text).ToString(culture_enUS)
        TempTable.Rows(0)("TXEfficiency") = TextBoxToDouble(Efficiency.Text).ToString(culture_enUS)
        TempTable.Rows(0)("TXGainMaxdB") = TextBoxToDouble(MaxGain.Text).ToString(culture_enUS)
        TempTable.Rows(0)("TXAntennaPattern") = SeriesObj.Name
        TempTable.Rows(0)("TXLN") = TextBoxToDouble(LN672.Text).ToString(culture_enUS)
        TempTable.Rows(0)("TXLF") = TextBoxToDouble(LF672.Text).ToString(culture_enUS)
        TempTable.Rows(0)("TXSurfaceAccuracy") = TextBoxToDouble(SurfaceAccuracy.Text).ToString(culture_enUS)
        Dim ant As New AntennaCls(TempTable.Rows(0), "TX")
        ant.SetFrequency(TextBoxToDouble(Frequency.Text))

        SeriesObj.Points.Clear()
        Dim rad As Double
        Dim gainDb As Double
        Dim patternArray(360) As Double


        ' A gain of -99 at boresight skips sampling: the series stays empty, but its all-zero
        ' patternArray is still appended to patternGrid, so the export writes zeros for it.
        If ant.getGain(0) <> -99 Then
            For i As Integer = 0 To 360 Step 1
                ' Samples 0 to 90 degrees in 0.25 degree steps, e.g. i = 10 gives 2.5 degrees,
                ' about 0.0436 rad; the chart X value converts back to degrees.
                rad = (i / 4) / 57.29577951308232 ' rad
                gainDb = ant.getGain(rad)
                patternArray(i) = gainDb
                SeriesObj.Points.Add(New SeriesPoint(rad * 57.29577951308232, {gainDb}))
            Next
        End If
        patternGrid.Add(patternArray)


    End Sub

    Private Sub UpdateValues()
        ' Batching holds back chart redraws until every series has been refilled.
        AntennaChart.Series.BeginUpdate()
        For i As Integer = 0 To PatternSeriesList.Count - 1 Step 1
            UpdateAntennaGain(PatternSeriesList(i))
        Next
        AntennaChart.Series.EndUpdate()
    End Sub
    Private Sub UpdateDiameter()
        Dim Diam As Double
        Dim Eff As Double = TextBoxToDouble(Efficiency.Text) / 100
        Dim MaxGain As Double = TextBoxToDouble(Me.MaxGain.Text)
        Dim ang0 As Double = 109.81415890099115
        ' Skipped when the product of efficiency and frequency is not positive, since the
        ' logarithms below would be undefined; the diameter box then keeps its previous text.
        If ((Eff * TextBoxToDouble(Frequency.Text)) > 0) Then
            ' Solves G = 10·log10(ang0·Eff·f²·D²) for D. Example: 38.43 dBi, 8.4 GHz and 90 % give
            ' (38.43 − 18.49 + 0.46 − 20.41)/10 ≈ −0.0005, so D ≈ 1.00 m.
            Diam = Math.Sqrt(10.0 ^ ((MaxGain - 20 * Math.Log10(TextBoxToDouble(Frequency.Text)) - 10 * Math.Log10(Eff) - 10 * Math.Log10(ang0)) / 10))
            Diameter.Text = Diam.ToString("###0.00 m")
        End If

    End Sub
    ''' <summary>
    ''' Diameter and frequency changes reach the gain box through here, while gain changes flow back
    ''' through UpdateDiameter; neither one refreshes the chart.
    ''' </summary>
    Public Sub UpdateMaxGain()
        Dim Eff As Double = TextBoxToDouble(Efficiency.Text) / 100
        Dim Diam As Double = TextBoxToDouble(Diameter.Text)
        MaxGain.Text = ComputeMaxGain(Diam, Eff, TextBoxToDouble(Frequency.Text)).ToString
    End Sub
    Private Sub Diameter_leave(sender As Object, e As EventArgs) Handles Diameter.Leave
        UpdateMaxGain()
    End Sub
    Private Sub MaxGain_leave(sender As Object, e As EventArgs) Handles MaxGain.Leave
        UpdateDiameter()
    End Sub

    Private Sub Frequency_leave(sender As Object, e As EventArgs) Handles Frequency.Leave
        UpdateMaxGain()
    End Sub

    ''' <summary>
    ''' Recomputes all series from the current inputs; AntennaPattern.txt is not rewritten.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        UpdateValues()
    End Sub

    Private Sub CheckALl_Click(sender As Object, e As EventArgs) Handles CheckAllButton.Click, CheckAllButton.Click
        For i As Integer = 0 To PatternSeriesList.Count - 1 Step 1
            PatternSeriesList(i).CheckedInLegend = True
        Next
    End Sub

    Private Sub UncheckAllButton_Click(sender As Object, e As EventArgs) Handles UncheckAllButton.Click
        For i As Integer = 0 To PatternSeriesList.Count - 1 Step 1
            PatternSeriesList(i).CheckedInLegend = False
        Next
    End Sub
End Class
