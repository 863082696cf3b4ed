Imports System.Runtime.CompilerServices
Imports DXApplication5
Imports DevExpress.XtraEditors

''' <summary>
''' Each test copies one setup, starts it in single step, advances to step 2, checks one result
''' window against the simulation's own values, and stops the run in Finally so its windows close.
''' </summary>
<ClosesItsWindows>
Public Class LiveWindowsTests

    ''' <summary>
    ''' CallerFilePath supplies this source file's path at compile time, so the data folder is found
    ''' beside the sources and not beside the built output.
    ''' </summary>
    Private Shared Function DataFolder(<CallerFilePath> Optional source As String = "") As String
        Return Path.Combine(Path.GetDirectoryName(source), "Data", "LiveWindows")
    End Function

    ''' <summary>
    ''' Copies the run's setup (a victim satellite link; a LEO, a geostationary and a fixed-service interferer) into an
    ''' empty folder, so the run's output folder is new too.
    ''' </summary>
    Private Shared Function RunSetup() As String
        ' The process id keeps concurrent test processes apart. Deleting and recreating the folder
        ' removes a former run's output.
        Dim folder = Path.Combine(Path.GetTempPath(), "LiveWindows" & Process.GetCurrentProcess().Id)
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Directory.CreateDirectory(folder)
        Dim setup = Path.Combine(folder, "LiveRun.xml")
        ' Copy without overwrite is enough, because the folder was just emptied.
        File.Copy(Path.Combine(DataFolder(), "LiveRun.xml"), setup)
        Return setup
    End Function

    ''' <summary>Starts the run in single step from the setup page, as the user does.</summary>
    Private Shared Function StartSingleStep(main As MainFormBehindLicence) As SimulationCls
        ' Single step is chosen before Start, so the run waits at each step for NextStep.
        main.HomeFormObject.SINGLEbtn.PerformClick()
        Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK", "Yes"))
            main.HomeFormObject.StartButton.PerformClick()
        End Using
        ' The simulation object is only read after Start has returned.
        Return main.SimulationObj
    End Function

    ''' <summary>Stops the run from its own STOP button, which closes every window of the run.</summary>
    Private Shared Sub StopRun(sim As SimulationCls)
        ' The null checks let Finally run even when the start failed before a simulation or its
        ' results existed.
        If sim?.ResultsObj IsNot Nothing Then sim.ResultsObj.InteractionObj.Break.PerformClick()
    End Sub

    ''' <summary>Presses a button and answers the export pop-up it opens; returns the text it showed.</summary>
    Private Shared Function PressAndConfirm(button As SimpleButton) As String
        ' OK, Yes and CLOSE cover the export pop-ups. Every text seen is joined with " / ", so a
        ' test only checks that the file name appears somewhere.
        Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK", "Yes", "CLOSE"))
            button.PerformClick()
            Return String.Join(" / ", answers.Seen)
        End Using
    End Function

    Private Shared Function Named(chart As DevExpress.XtraCharts.ChartControl, name As String) As DevExpress.XtraCharts.Series
        ' Series are reached by index and matched by Name. First throws when no series has that
        ' name.
        Return Enumerable.Range(0, chart.Series.Count).Select(Function(i) chart.Series(i)).First(Function(x) x.Name = name)
    End Function

    Private Shared Function LatLon(point As DevExpress.XtraMap.GeoPoint) As Double()
        ' Latitude first, then longitude, to match the {Latitude, Longitude} arrays of the
        ' assertions.
        Return {CDbl(MainFormBehindLicence.Field(point, "Latitude")), CDbl(MainFormBehindLicence.Field(point, "Longitude"))}
    End Function

    <Fact>
    Public Sub LinkPanelShowsEachStepAndExportsItsReport()
        Using main = MainFormBehindLicence.Start(RunSetup())
            Dim sim = StartSingleStep(main)
            Try
                Dim results = sim.ResultsObj
                ' The run starts at step 1. One NextStep brings it to step 2, which every file
                ' name below carries as "_2".
                results.InteractionObj.NextStep.PerformClick()
                Assert.Equal(2, sim.iStep)
                Dim vt = sim.SystemObj.VTVRLink.Transmitter
                Assert.Contains("Step:          2     Relative Time: 60 s", results.LinkTopObj.InfoLabel.Text)
                Dim link = CType(MainFormBehindLicence.Field(results, "LinkDisplayObj"), LinkDisplayForm)
                ' The culture is fixed to en-US, so the decimal separator is a point whatever the
                ' machine's culture.
                Assert.StartsWith(vt.Longitude.ToString(" ###0.00 °", FormatAndConstantModule.culture_enUS), link.ColumnLongitude.Text)

                Dim seen = PressAndConfirm(MainFormBehindLicence.Ctl(Of SimpleButton)(results.LinkTopObj, "ExportTxt"))
                ' The report sits in a folder named after the setup, next to the setup file, and
                ' has no extension.
                Dim report = Path.Combine(Path.GetDirectoryName(main.SetupFilePath), "LiveRun", "LiveRun_Info_2")
                Assert.Contains("LiveRun_Info_2", seen)
                Dim text As String
                Using box As New RichTextBox
                    ' The report is rich text. Loading it into a RichTextBox gives the plain text
                    ' the alignment checks need.
                    box.LoadFile(report, RichTextBoxStreamType.RichText)
                    text = box.Text
                End Using
                Assert.Contains(vt.Longitude.ToString("###0.00", FormatAndConstantModule.culture_enUS), text)
                ' Each geometry row (receiver, transmitter, then every interferer) ends its values under
                ' the header's units: the column's last digit sits where the header's "]" does.
                Dim lines = text.Split(ChrW(10))
                Dim top = Array.FindIndex(lines, Function(l) l.Contains(" GEOMETRY "))
                ' The line under the GEOMETRY title holds the unit headers. Each "]" in it marks a
                ' column whose values must end at that same position.
                Dim ends = Enumerable.Range(0, lines(top + 1).Length).Where(Function(c) lines(top + 1)(c) = "]"c).ToList()
                ' The rows run from the line after the units up to the LINK BUDGET title, with
                ' blank lines left out.
                Dim rows = lines.Skip(top + 2).TakeWhile(Function(l) Not l.Contains("LINK BUDGET")).Where(Function(l) l.Trim() <> "").ToList()
                Assert.Equal(2 + 2 + 2 + 1, rows.Count)
                For Each row In rows
                    ' At each "]" position the row must have a digit, followed by a space or the
                    ' end of the line. The row is passed as the failure message.
                    Assert.All(ends, Sub(c) Assert.True(Char.IsDigit(row(c)) AndAlso (c + 1 = row.Length OrElse row(c + 1) = " "c), row))
                Next

                ' The fixed-service stations interfere at this step: their received level sits beside the
                ' "Received power levels" label.
                results.LinkTopObj.ChooseInterferer.SelectedIndex = 2
                Dim labels = link.LinkBudgetLabelV.Text.Split(ChrW(10)).Select(Function(l) l.Trim()).ToList()
                Dim values = link.InterfererLinkBudget.Text.Split(ChrW(10)).Select(Function(l) l.Trim()).ToList()
                ' Labels and values are matched by line number, so the value line comes from the
                ' label's index, and its start is compared with ITVRLink(2)'s carrier-loop level.
                Assert.StartsWith(sim.SystemObj.ITVRLink(2).CarrierLoopIdB.ToString("##0.000 dBW", FormatAndConstantModule.culture_enUS), values(labels.IndexOf("Received power levels")))
            Finally
                StopRun(sim)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MultipleStationsGridsShowEachStationOfTheStep()
        Using main = MainFormBehindLicence.Start(RunSetup())
            Dim sim = StartSingleStep(main)
            Try
                Dim results = sim.ResultsObj
                ' Checking the box opens the window at once. It is then reached through its
                ' non-public field.
                results.ShowObj.ShowMultipleStations.Checked = True
                Dim window = CType(MainFormBehindLicence.Field(results, "MultipleStationsDisplayObj"), MultipleStationsLinkDisplayForm)
                Assert.True(window.Visible)
                results.InteractionObj.NextStep.PerformClick()
                Dim fs = sim.SystemObj.ITVRLink(2)
                Dim info = CType(MainFormBehindLicence.Field(window, "TableInfo"), DataTable)
                ' One table row per station of the interferer's MultipleLink, in the same order.
                Assert.Equal(fs.MultipleLink.Count, info.Rows.Count)
                For i = 0 To fs.MultipleLink.Count - 1
                    ' Ranges are shown with one decimal and " km" in en-US, e.g. 1234.56 becomes
                    ' "1234.6 km".
                    Assert.Equal(fs.MultipleLink(i).RangeTXRX.ToString("#########0.0 km", FormatAndConstantModule.culture_enUS), info.Rows(i)("ITVR Range"))
                Next
            Finally
                StopRun(sim)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SpectrumChartDrawsTheStepAndExportsItsImage()
        Using main = MainFormBehindLicence.Start(RunSetup())
            Dim sim = StartSingleStep(main)
            Try
                Dim results = sim.ResultsObj
                results.ShowObj.ShowSpectrumChart.Checked = True
                Dim window = results.SpectrumDisplayObj
                Assert.True(window.Visible)
                ' The interferer is chosen before the step, so the step's chart already draws it.
                window.ChooseInterferer.SelectedIndex = 2
                results.InteractionObj.NextStep.PerformClick()
                Dim vtvr = sim.SystemObj.VTVRLink
                Dim chart = window.SpectrumChart
                Dim data = Named(chart, "VR Data Loop Window")
                ' The data-loop window spans BWDataLoop/1e9 on each side of the received frequency
                ' (points 0 and 3 are its edges). The carrier window's lower edge is half of
                ' BWCarrierLoop/1e9 below it.
                Assert.Equal(vtvr.ReceivedFrequency - vtvr.Receiver.BWDataLoop / 1000000000.0, data.Points(0).NumericalArgument, 9)
                Assert.Equal(vtvr.ReceivedFrequency + vtvr.Receiver.BWDataLoop / 1000000000.0, data.Points(3).NumericalArgument, 9)
                Dim carrier = Named(chart, "VR Carrier Loop Window")
                Assert.Equal(vtvr.ReceivedFrequency - vtvr.Receiver.BWCarrierLoop / 2000000000.0, carrier.Points(0).NumericalArgument, 9)
                ' Only the chosen interferer (IT2) is drawn, and its fractions are shown.
                Assert.Equal({0, 1, 0}, {1, 2, 3}.Select(Function(i) Math.Min(1, Named(chart, "IT" & i & " Spectrum").Points.Count)))
                ' No culture is passed on either side, so both texts use the machine's culture.
                Assert.Equal(sim.SystemObj.ITVRLink(1).DataLoopIntFraction.ToString("0.0000"), window.DFraction.Text)

                Dim seen = PressAndConfirm(window.Image)
                Dim png = Path.Combine(Path.GetDirectoryName(main.SetupFilePath), "LiveRun", "LiveRun_Spectrum_2.png")
                Assert.Contains("LiveRun_Spectrum_2.png", seen)
                Using img As New Bitmap(png)
                    ' Exported PNGs take the width set by PngWidth, not the window's size.
                    Assert.Equal(FormatAndConstantModule.PngWidth, img.Width)
                End Using
            Finally
                StopRun(sim)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub WorldMapFollowsThePlayersAndExportsItsImage()
        Using main = MainFormBehindLicence.Start(RunSetup())
            Dim sim = StartSingleStep(main)
            Try
                Dim results = sim.ResultsObj
                results.ShowObj.ShowMapChart.Checked = True
                Dim window = results.MapDisplayObj
                Assert.True(window.Visible)
                ' The map window has its own NextStep, which advances the same simulation.
                window.NextStep.PerformClick()
                Assert.Equal(2, sim.iStep)
                Dim markers = CType(MainFormBehindLicence.Field(window, "PositionStorage"), DevExpress.XtraMap.MapItemStorage).Items.OfType(Of DevExpress.XtraMap.MapCustomElement)()
                Dim vt = sim.SystemObj.VTVRLink.Transmitter
                Dim it1 = sim.SystemObj.ITIRLink(0).Transmitter
                ' Single throws if a label is missing or appears twice, so exactly one VT and one
                ' IT1 marker are drawn.
                Assert.Equal({vt.Latitude, vt.Longitude}, LatLon(markers.Single(Function(m) m.Text = "VT").Location))
                Assert.Equal({it1.Latitude, it1.Longitude}, LatLon(markers.Single(Function(m) m.Text = "IT1").Location))
                Dim stations = CType(MainFormBehindLicence.Field(window, "MultiplePositionStorage"), DevExpress.XtraMap.MapItemStorage).Items.OfType(Of DevExpress.XtraMap.MapCustomElement)()
                ' The stations layer has one marker per station of the third interferer.
                Assert.Equal(sim.SystemObj.ITVRLink(2).MultipleLink.Count, stations.Count())

                Dim seen = PressAndConfirm(window.Image)
                Assert.Contains("LiveRun_Map_2.png", seen)
                Using img As New Bitmap(Path.Combine(Path.GetDirectoryName(main.SetupFilePath), "LiveRun", "LiveRun_Map_2.png"))
                    ' The map image takes the map control's width, not PngWidth.
                    Assert.Equal(window.MapSubTrack.Width, img.Width)
                End Using
            Finally
                StopRun(sim)
            End Try
        End Using
    End Sub

    ''' <summary>True when a pixel within one of (x, y) has the colour: the program draws each position as a 1-pixel ellipse.</summary>
    Private Shared Function DrawnNear(bmp As Bitmap, x As Integer, y As Integer, colour As Color) As Boolean
        ' The 3×3 neighbourhood allows for rounding of the drawn position. The point must lie at
        ' least one pixel inside the bitmap, or GetPixel throws.
        Return (From dx In {-1, 0, 1} From dy In {-1, 0, 1} Select bmp.GetPixel(x + dx, y + dy).ToArgb()).Contains(colour.ToArgb())
    End Function

    <Fact>
    Public Sub GlobeViewDrawsTheStepAndExportsItsImage()
        Using main = MainFormBehindLicence.Start(RunSetup())
            Dim sim = StartSingleStep(main)
            Try
                Dim results = sim.ResultsObj
                results.ShowObj.ShowSphericalChart.Checked = True
                Dim window = results.SphericalDisplayObj
                Assert.True(window.Visible)
                window.NextStep.PerformClick()
                Assert.Equal(2, sim.iStep)
                ' The observer sits over the North Pole (the window's default view).
                Dim view(2) As Double
                ' 57.29577951308232 is 180/π, so both view angles are given in radians.
                window.CoordTransform(sim.SystemObj.VTVRLink.Transmitter.Position, -40 / 57.29577951308232, -90 / 57.29577951308232, view)
                Dim dot = window.ScalePoint(view)
                ' Step 2 is an interference in excess: the victim's colour is the excess one.
                Assert.True(sim.SystemObj.InterferenceExcessFlag)
                Assert.Equal(Color.Red.ToArgb(), window.GetVictimColor().ToArgb())
                ' BGbmp is the window's own picture. The same point is checked again in the
                ' exported file at 639.
                Assert.True(DrawnNear(window.BGbmp, dot(0), dot(1), Color.Red))

                Dim seen = PressAndConfirm(window.Image)
                Assert.Contains("LiveRun_Spherical_2.bmp", seen)
                Using img As New Bitmap(Path.Combine(Path.GetDirectoryName(main.SetupFilePath), "LiveRun", "LiveRun_Spherical_2.bmp"))
                    Assert.True(DrawnNear(img, dot(0), dot(1), Color.Red))
                End Using
            Finally
                StopRun(sim)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SubtrackDrawsTheStepAndExportsItsImage()
        Using main = MainFormBehindLicence.Start(RunSetup())
            Dim sim = StartSingleStep(main)
            Try
                Dim results = sim.ResultsObj
                results.ShowObj.ShowSubtrackChart.Checked = True
                Dim window = results.SubtrackObj
                Assert.True(window.Visible)
                ' Closing another chart window leaves the subtrack updating.
                results.ShowObj.ShowMapChart.Checked = True
                ' The map window is opened and then closed through its own button, to show the
                ' subtrack still advances afterwards.
                results.MapDisplayObj.CloseButton.PerformClick()
                Assert.False(results.MapDisplayObj.Visible)
                ' Horizons are switched on before the step, so step 2 draws them.
                window.HorizonBtn.Checked = True
                window.NextStep.PerformClick()
                Assert.Equal(2, sim.iStep)
                Dim vt = sim.SystemObj.VTVRLink.Transmitter
                Dim dot = window.LonLatToXY(vt.Longitude, vt.Latitude)
                ' The geostationary interferer's horizon is drawn in its colour on the contour layer.
                Dim gso = sim.SystemObj.ITIRLink(1).Transmitter
                Dim horizon(,) As Double = Nothing
                ' Elevation 0 gives the horizon as 360 rows of latitude (column 0) and longitude
                ' (column 1). LonLatToXY takes longitude first, hence the swapped indices.
                MapProjectionModule.CreateElevationsContour(gso.Altitude, gso.Longitude, gso.Latitude, 0, horizon)
                For k = 0 To 359
                    Dim p = window.LonLatToXY(horizon(k, 1), horizon(k, 0))
                    Assert.Equal(Color.Violet.ToArgb(), window.Bmp.GetPixel(p(0), p(1)).ToArgb())
                Next
                ' Bmp carries the contour layer and BGBmp the position marks. The victim's mark is
                ' red, like the excess colour in the globe test.
                Assert.Equal(Color.Red.ToArgb(), window.BGBmp.GetPixel(dot(0), dot(1)).ToArgb())
                Dim it1 = sim.SystemObj.ITIRLink(0).Transmitter
                Dim dot1 = window.LonLatToXY(it1.Longitude, it1.Latitude)
                Assert.Equal(Color.Violet.ToArgb(), window.BGBmp.GetPixel(dot1(0), dot1(1)).ToArgb())

                Dim seen = PressAndConfirm(window.Image)
                Assert.Contains("LiveRun_Subtrack_2.bmp", seen)
                Using img As New Bitmap(Path.Combine(Path.GetDirectoryName(main.SetupFilePath), "LiveRun", "LiveRun_Subtrack_2.bmp"))
                    Assert.Equal(Color.Red.ToArgb(), img.GetPixel(dot(0), dot(1)).ToArgb())
                    ' The subtrack export is a real BMP file, not a PNG under a .bmp name.
                    Assert.Equal(Imaging.ImageFormat.Bmp, img.RawFormat)
                End Using
            Finally
                StopRun(sim)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AntennaDisplayMarksTheStepsCrossAnglesAndExportsItsImage()
        Using main = MainFormBehindLicence.Start(RunSetup())
            Dim sim = StartSingleStep(main)
            Try
                Dim results = sim.ResultsObj
                results.ShowObj.ShowAntennaChart.Checked = True
                Dim window = results.AntennaDisplayObj
                Assert.True(window.Visible)
                results.InteractionObj.NextStep.PerformClick()
                Dim chart = window.AntennaPattern
                Dim vtvr = sim.SystemObj.VTVRLink
                Dim victim = Named(chart, "VTVR CrossAngle")
                Assert.Equal(2, victim.Points.Count)
                ' Point 1 holds the step's cross angle, turned from radians to degrees, and its
                ' gain. Both sides are cast to Single so rounding in the chart's doubles does not
                ' fail the check.
                Assert.Equal(CSng(vtvr.RXCrossAngle * 180 / Math.PI), CSng(victim.Points(1).NumericalArgument))
                Assert.Equal(CSng(vtvr.RXGain), CSng(victim.Points(1).Values(0)))
                Dim it1 = sim.SystemObj.ITVRLink(0)
                Dim interferer = Named(chart, "IT1VR CrossAngle")
                Assert.Equal(CSng(it1.RXCrossAngle * 180 / Math.PI), CSng(interferer.Points(1).NumericalArgument))
                Assert.Equal(CSng(it1.RXGain), CSng(interferer.Points(1).Values(0)))

                Dim seen = PressAndConfirm(window.Image)
                Assert.Contains("LiveRun_AntennaPattern_2.png", seen)
                Using img As New Bitmap(Path.Combine(Path.GetDirectoryName(main.SetupFilePath), "LiveRun", "LiveRun_AntennaPattern_2.png"))
                    Assert.Equal(FormatAndConstantModule.PngWidth, img.Width)
                End Using
            Finally
                StopRun(sim)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AntennaDisplayMarksASingleInterfererListedAfterAMultipleOne()
        ' The fixed-service interferer (several stations) moves to the head of the list.
        Dim setup = RunSetup()
        Dim xml = System.Xml.Linq.XDocument.Load(setup)
        ' The last ITIRLink element, the fixed-service one, is removed and put back before the
        ' first, so the single interferers follow it in the file.
        Dim fs = xml.Root.Elements("ITIRLink").Last()
        fs.Remove()
        xml.Root.Element("ITIRLink").AddBeforeSelf(fs)
        xml.Save(setup)
        Using main = MainFormBehindLicence.Start(setup)
            Dim sim = StartSingleStep(main)
            Try
                Dim results = sim.ResultsObj
                results.ShowObj.ShowAntennaChart.Checked = True
                results.InteractionObj.NextStep.PerformClick()
                Dim interferer = Named(results.AntennaDisplayObj.AntennaPattern, "IT2VR CrossAngle")
                ' After the move, the series named IT2VR must carry the gain of ITVRLink(1), the
                ' second link in the new order.
                Assert.Equal(CSng(sim.SystemObj.ITVRLink(1).RXGain), CSng(interferer.Points(1).Values(0)))
            Finally
                StopRun(sim)
            End Try
        End Using
    End Sub

    ''' <summary>The great-circle angle in degrees between two points given in degrees.</summary>
    Private Shared Function CentralAngle(lat1 As Double, lon1 As Double, lat2 As Double, lon2 As Double) As Double
        Dim r = Math.PI / 180
        ' Spherical law of cosines. For the same point twice c is 1, giving 0°.
        Dim c = Math.Sin(lat1 * r) * Math.Sin(lat2 * r) + Math.Cos(lat1 * r) * Math.Cos(lat2 * r) * Math.Cos((lon2 - lon1) * r)
        ' Rounding can push c just past ±1, where Acos returns NaN, so it is clamped first.
        Return Math.Acos(Math.Max(-1, Math.Min(1, c))) / r
    End Function

    <Theory>
    <InlineData(35786, -100, 0, 0, 81.2995)>
    <InlineData(700, 30, 40, 0, 25.6964)>
    Public Sub ElevationContourIsACircleAtTheCentralAngleOfThatElevation(altitude As Double, lon As Double, lat As Double, elevation As Double, angle As Double)
        Dim contour(,) As Double = Nothing
        ' For elevation 0 the expected angles equal acos(6378.1366/(6378.1366+h)). For 700 km that
        ' is acos(0.9011) ≈ 25.696°, and for 35786 km ≈ 81.30°.
        MapProjectionModule.CreateElevationsContour(altitude, lon, lat, elevation, contour)
        Assert.Equal(360, contour.GetLength(0))
        For k = 0 To 359
            ' Every point must lie at the same angle from the centre, to three decimals, so the
            ' contour is a circle.
            Assert.Equal(angle, CentralAngle(lat, lon, contour(k, 0), contour(k, 1)), 3)
        Next
    End Sub

    <Theory>
    <InlineData(700, 30, 40, 10, 1.1107)>
    <InlineData(35786, -100, 0, 8, 58.9313)>
    Public Sub NadirFootprintIsACircleAroundTheSubSatellitePoint(altitude As Double, lon As Double, lat As Double, cone As Double, angle As Double)
        Dim position(2) As Double
        ' Position at Earth radius 6378.1366 km plus altitude, above the given longitude and
        ' latitude.
        ConvertLonLatXYZ(6378.1366 + altitude, lon, lat, position)
        Dim lons As New List(Of Double), lats As New List(Of Double)
        MapProjectionModule.AntennaFootprintComputation(position, {0.0, 0.0, 0.0}, cone, True, lons, lats)
        Assert.Equal(360, lons.Count)
        For k = 0 To 359
            ' The expected angle is asin((R+h)/R·sin(cone)) − cone. For 700 km and 10° that is
            ' asin(1.1097·0.1736) − 10 ≈ 1.111°, and for 35786 km and 8° it is ≈ 58.93°.
            Assert.Equal(angle, CentralAngle(lat, lon, lats(k), lons(k)), 3)
        Next
    End Sub

    ''' <summary>
    ''' The globe view looks down from the observer: the point below it is the picture's centre, north is
    ''' up, east is right, and the far side is hidden.
    ''' </summary>
    <Theory>
    <InlineData(40, 0, 1, 100, 0, 498, 287, True)>
    <InlineData(40, 30, 1, 0, 90, 300, 90, True)>
    <InlineData(40, 0, 1, -140, 0, 300, 287, False)>
    Public Sub GlobeViewPlacesSurfacePointsAsSeenByTheObserver(obsLon As Double, obsLat As Double, zoom As Integer, lon As Double, lat As Double, x As Integer, y As Integer, visible As Boolean)
        Using window As New SphericalDisplay
            window.Longitude.Text = obsLon.ToString()
            window.Latitude.Text = obsLat.ToString()
            window.Zoom.Text = zoom.ToString()
            ' The scales are recomputed after the texts are set, so the typed observer and zoom
            ' are in force before any point is placed.
            window.RecomputeScales()
            Dim point(2) As Double, view(2) As Double
            ConvertEarthlonlatXYZ(0, lon, lat, point)
            window.CoordTransform(point, CDbl(MainFormBehindLicence.Field(window, "ObsLongitudeRad")), CDbl(MainFormBehindLicence.Field(window, "ObsLatitudeRad")), view)
            ' The picture centre is (300, 287). A point 60° east of the observer lands right of it
            ' at x 498, and the pole lies above it at y 90.
            Assert.Equal({x, y}, window.ScalePoint(view))
            ' The third case is the observer's antipode. It projects onto the centre pixel but is
            ' reported as not visible.
            Assert.Equal(visible, window.VisibilityOnEarth(point, CType(MainFormBehindLicence.Field(window, "PositionObs"), Double())))
        End Using
    End Sub

    <Theory>
    <InlineData(-100, 20, 194, 172)>
    <InlineData(180, -90, 816, 415)>
    Public Sub SubtrackProjectsLongitudeAndLatitudeOntoItsFrame(lon As Double, lat As Double, x As Integer, y As Integer)
        Using window As New SubtrackDisplay
            ' y grows southward: 20° N gives 172 and 90° S gives 415. Longitude 180 gives the
            ' largest x, 816.
            Assert.Equal({x, y}, window.LonLatToXY(lon, lat))
        End Using
    End Sub

End Class
