Imports DXApplication5
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports H = DXApplication5.Tests.MainFormBehindLicence

''' <summary>The tools the setup page and the panels open, as a user runs them.</summary>
<ClosesItsWindows>
Public Class ToolsTests

    ''' <summary>
    ''' Raises the button's Click handler as a user press would. DoEvents then processes the window
    ''' messages the handler left pending, so the form's state is settled before the caller reads
    ''' it.
    ''' </summary>
    Private Shared Sub Click(form As Object, button As String)
        H.Ctl(Of SimpleButton)(form, button).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Each scenario gets its own folder under the temp path's ToolsTests directory. Deleting it
    ''' recursively first means files left by an earlier run cannot reach the row and count
    ''' assertions. An older Sites.ESdb, for example, would otherwise add rows.
    ''' </summary>
    Private Shared Function NewFolder(name As String) As String
        Dim folder = Path.Combine(Path.GetTempPath(), "ToolsTests", name)
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Parses an edit's text with the program's own TextBoxToDouble, so the expected numbers meet
    ''' the same conversion the forms use. Where the display is rounded, the assertions add a
    ''' precision.
    ''' </summary>
    Private Shared Function Num(edit As TextEdit) As Double
        Return FormatAndConstantModule.TextBoxToDouble(edit.Text)
    End Function

    ''' <summary>
    ''' Answers the dialogs a handler opens: each file dialog takes the next of the given files, the
    ''' program's messages are acknowledged and its questions answered yes.
    ''' </summary>
    Private Shared Function Answering(ParamArray files As String()) As DialogAnswerer
        ' File names are taken in the order the dialogs appear. If a handler opens more file
        ' dialogs than names were given, Queue.Dequeue on the empty queue throws
        ' InvalidOperationException.
        Dim queue As New Queue(Of String)(files)
        Return New DialogAnswerer(
            Sub(dlg)
                ' A dialog counts as a file dialog when any of its controls has the text "File
                ' name:". Every other dialog is treated as a message or a question.
                If DialogAnswerer.AllControls(dlg).Any(Function(c) c.Text = "File name:") Then
                    DialogAnswerer.ChooseFile(dlg, queue.Dequeue())
                Else
                    DialogAnswerer.Press(dlg, "OK", "YES")
                End If
            End Sub)
    End Function

    ''' <summary>The rows of a database file written by an editor.</summary>
    Private Shared Function Rows(file As String) As DataRow()
        ' Reads the file into a fresh DataSet, so the assertions see what reached the disk rather
        ' than the editor's in-memory tables. Only the first table is returned. A file whose XML
        ' holds no table, such as the empty DataSet the satellite scenario writes, gives an empty
        ' array instead of an index error.
        Dim ds As New DataSet
        ds.ReadXml(file)
        Return If(ds.Tables.Count = 0, {}, ds.Tables(0).Rows.Cast(Of DataRow)().ToArray())
    End Function

    ''' <summary>
    ''' Only whole numbers are passed in, so Double.ToString gives the same text, for example "-10",
    ''' in any culture. The altitude is always the literal "0.2".
    ''' </summary>
    Private Shared Sub SetStation(editor As DataBaseEarthStationForm, id As String, longitude As Double, latitude As Double)
        editor.ID.Text = id
        editor.Longitude.Text = longitude.ToString()
        editor.Latitude.Text = latitude.ToString()
        editor.Altitude.Text = "0.2"
    End Sub

    <Fact>
    Public Sub EarthStationsAreAddedModifiedDeletedCopiedAndSaved()
        ' The three database paths start absent. The checks at the end therefore see only what
        ' this run wrote.
        Dim folder = NewFolder("EarthStations")
        Dim sites = Path.Combine(folder, "Sites.ESdb"), other = Path.Combine(folder, "Other.ESdb"), copy = Path.Combine(folder, "SitesCopy.ESdb")
        Using main = H.Start()
            Click(main.HomeFormObject, "ESDB")
            ' Pressing ESDB on the setup page leaves the earth-station editor in the main form's
            ' ESDataBaseMgm field. The panel is the link setup manager's transmit earth-station
            ' sub-form, whose list is checked again after the editor closes.
            Dim editor = CType(H.Field(main, "ESDataBaseMgm"), DataBaseEarthStationForm)
            Dim panel = main.HomeFormObject.LinkSetupMgmObj.DynES_TX
            ' The first NewDB saves to Other and the second to Sites, so Sites is the open
            ' database when Alpha is added. The third name goes to the panel's LoadDB dialog.
            ' Other stays empty until CopyItem later puts Alpha into it.
            Using Answering(other, sites, sites)
                Click(editor, "NewDB")
                Click(editor, "NewDB")
                SetStation(editor, "Alpha", 10, 45)
                Click(editor, "AddItem")
                ' The link setup manager's earth-station panel opens the same database.
                Click(panel, "LoadDB")
            End Using
            ' Loading Sites gives the panel one entry, so Alpha was already in the database the
            ' panel opened.
            Assert.Equal(1, panel.ComboBoxStation.Properties.Items.Count)
            SetStation(editor, "Gamma", 30, 0)
            Click(editor, "AddItem")
            SetStation(editor, "Beta", 20, -10)
            Click(editor, "AddItem")
            ' The stations were added as Alpha, Gamma, Beta. Index 2 nevertheless holds Gamma, so
            ' the list is ordered by ID (Alpha, Beta, Gamma), not by insertion. Index 0 is Alpha,
            ' whose latitude becomes 46.
            editor.ComboBoxStation.SelectedIndex = 0
            editor.Latitude.Text = "46"
            Click(editor, "ModifyItem")
            editor.ComboBoxStation.SelectedIndex = 2
            Assert.Equal("Gamma", editor.ID.Text)
            Click(editor, "DeleteItem")
            editor.ComboBoxStation.SelectedIndex = 0
            ' CopyItem asks for a target and gets Other; it copies the selected Alpha there.
            ' CopyDB then gets SitesCopy. After Gamma's deletion, SitesCopy should hold Alpha and
            ' Beta, which the last assertion checks.
            Using Answering(other, copy)
                Click(editor, "CopyItem")
                Click(editor, "CopyDB")
            End Using
            ' Closing must also clear the main form's reference, which the Null check verifies.
            Click(editor, "CloseWindow")
            Assert.Null(H.Field(main, "ESDataBaseMgm"))
            ' Closing the editor reloads the panels, the link setup manager's too.
            Assert.Equal({"Alpha", "Beta"}, CType(panel.ComboBoxStation, ComboBox).Items.Cast(Of String)())
        End Using
        ' The files are read after the main form is disposed. Alpha's latitude shows the
        ' modification (45 to 46), Gamma is gone, and the longitudes are as typed.
        Assert.Equal({"Alpha|10|46", "Beta|20|-10"}, Rows(sites).Select(Function(r) r("ID") & "|" & r("Longitude") & "|" & r("Latitude")))
        Assert.Equal({"Alpha"}, Rows(other).Select(Function(r) r("ID")))
        Assert.Equal({"Alpha", "Beta"}, Rows(copy).Select(Function(r) r("ID")))
    End Sub

    ''' <summary>Two-line elements as the catalogue importer reads them: a name line and lines 1 and 2.</summary>
    Private Const IssTle As String =
        "ISS (ZARYA)" & vbLf &
        "1 25544U 98067A   08264.51782528 -.00002182  00000-0 -11606-4 0  2927" & vbLf &
        "2 25544  51.6416 247.4627 0006703 130.5360 325.0288 15.72125391563537"

    <Fact>
    Public Sub SatellitesAreEditedAndATleCatalogueIsImported()
        Dim folder = NewFolder("Satellites")
        Dim sats = Path.Combine(folder, "Sats.SCdb"), catalogue = Path.Combine(folder, "Catalogue.tle"), copy = Path.Combine(folder, "SatsCopy.SCdb")
        File.WriteAllText(catalogue, IssTle & vbLf &
            "TESTSAT" & vbLf &
            "1 99999U 20001A   20032.25000000  .00000000  00000-0  00000-0 0  9990" & vbLf &
            "2 99999  98.0000  10.0000 0010000  90.0000 270.0000 14.00000000    10")
        ' An empty DataSet is saved as the satellite database, so the panel has a readable file
        ' with no rows to load.
        Call New DataSet("Sats.SCdb").WriteXml(sats)
        Using main = H.Start()
            ' Opened from the interferer's satellite panel, the editor opens the panel's database
            ' and takes the panel's satellite.
            Click(main, "InterferersButton")
            Dim panel = main.InterfererFormObject.ITMainFormObject.DynSat
            Using Answering(sats)
                Click(panel, "LoadDB")
            End Using
            panel.ID.Text = "Relay"
            panel.SemiMajorAxis.Text = "7200"
            panel.Inclination.Text = "45"
            panel.EpochTime.Text = "06:30:00"
            Click(panel, "OpenDB")
            Dim editor = CType(H.Field(main, "SCDataBaseMgm"), DataBaseSatelliteForm)
            ' Each value goes through Num and back to text, so "7200" matches whatever decimal
            ' formatting the editor's fields use.
            Assert.Equal({"Relay", "7200", "45"}, {editor.ID.Text, Num(editor.SemiMajorAxis).ToString(), Num(editor.Inclination).ToString()})
            ' Relay and then Spare are added. Index 0 is Relay, the first in ID order, and it is
            ' modified with eccentricity 0.01.
            Click(editor, "AddItem")
            editor.ID.Text = "Spare"
            Click(editor, "AddItem")
            editor.ComboBoxStation.SelectedIndex = 0
            editor.Eccentricity.Text = "0.01"
            Click(editor, "ModifyItem")
            ' The apogee altitude expected is a(1+e) minus the Earth radius: 7200 × 1.01 −
            ' 6378.1366 = 893.8634 km, checked to three decimals.
            Assert.Equal(7200 * 1.01 - 6378.1366, Num(editor.Apogee), 3)
            editor.ComboBoxStation.SelectedIndex = 1
            Assert.Equal("Spare", editor.ID.Text)
            Click(editor, "DeleteItem")
            ' The catalogue name answers the import's file dialog, and the copy name answers
            ' CopyDB's. Both import messages must appear among the strings the answerer recorded
            ' in Seen.
            Using answers = Answering(catalogue, copy)
                Click(editor, "TLEButton")
                Assert.Contains(answers.Seen, Function(s) s.Contains("Number of new satellites : 2"))
                Assert.Contains(answers.Seen, Function(s) s.Contains("2 Satellites Added"))
                Click(editor, "CopyDB")
            End Using
            Click(editor, "CloseWindow")
            ' Relay was added before the two imported satellites, yet the panel lists ISS (ZARYA),
            ' Relay, TESTSAT. The list therefore follows ID order.
            Assert.Equal({"ISS (ZARYA)", "Relay", "TESTSAT"}, CType(panel.ComboBoxStation, ComboBox).Items.Cast(Of String)())
        End Using
        Dim saved = Rows(sats)
        ' The saved rows come in the same ID order, so saved(0) is ISS and saved(1) is Relay.
        Assert.Equal({"ISS (ZARYA)", "Relay", "TESTSAT"}, saved.Select(Function(r) r("ID")))
        Assert.Equal({"7200", "0.01", "45"}, {"SemiMajorAxis", "Eccentricity", "Inclination"}.Select(Function(c) saved(1)(c).ToString()))
        ' The panel's 06:30:00 epoch time travels through the editor into the file as a date-time
        ' value.
        Assert.Equal(New TimeSpan(6, 30, 0), CDate(saved(1)("EpochTime")).TimeOfDay)
        Assert.Equal({"20/09/2008", "12:25:40", "51.6416", "247.4627", "0.0006703", "130.536", "325.0288"},
                     {"EpochDate", "EpochTime", "Inclination", "RightAscension", "Eccentricity", "PerigeeArgument", "MeanAnomaly"}.Select(Function(c) saved(0)(c).ToString()))
        Assert.Equal(6730.9655, Double.Parse(saved(0)("SemiMajorAxis").ToString(), FormatAndConstantModule.culture_enUS), 3)
        ' CopyDB ran after the import, so the copy holds all three satellites.
        Assert.Equal(3, Rows(copy).Length)
    End Sub

    <Fact>
    Public Sub PreviewDrawsTheSetupAntennasAtTheVictimFrequency()
        Using main = H.Start()
            Click(main, "VictimButton")
            main.VictimFormObject.VTMainFormObject.TXPars.Frequency.Text = "2"
            ' The question the setup button asks is answered No, not Yes as Answering would.
            Using New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "NO"))
                Click(main, "SetupButton")
            End Using
            Click(main.HomeFormObject, "AntennaPatternPreview")
            Dim preview = CType(H.Field(main, "AntennaPatternPreviewObj"), AntennaPatternPre)
            Dim chart = H.Ctl(Of ChartControl)(preview, "AntennaChart")
            ' The receiver pattern is drawn first and the interferer third. The gain it takes at
            ' 2° off axis comes from the clean dataset's first VTVRLink row, at the 2 GHz typed
            ' into the victim's transmitter parameters.
            Assert.Equal(3, chart.Series.Count)
            Assert.StartsWith("Victim RX", chart.Series(0).Name)
            Assert.StartsWith("Interferer 001", chart.Series(2).Name)
            ' The receiver pattern at 2 deg off axis, as the antenna model gives it at 2 GHz.
            Dim antenna As New AntennaCls(main.DSclean.Tables("VTVRLink").Rows(0), "RX")
            antenna.SetFrequency(2)
            ' getGain takes radians, so 2° is 2π/180. Point 10 is expected to be the 2° sample,
            ' matched to six decimals.
            Assert.Equal(antenna.getGain(2 * Math.PI / 180), chart.Series(0).Points(10).Values(0), 6)
            Click(preview, "CloseAntennaPatternPre")
            Assert.Null(H.Field(main, "AntennaPatternPreviewObj"))
        End Using
    End Sub

    <Fact>
    Public Sub PreviewDrawsTheInterferersAtTheRadarFrequencyWhenTheRadarHasNoPattern()
        Using main = H.Start()
            Click(main, "VictimButton")
            Dim victim = main.VictimFormObject
            victim.ButtonRX.PerformClick()
            ' VRPlayerChanged is called directly with the RADAR tile, switching the victim
            ' receiver to a radar. Clearing AntennaType then leaves the receiver without a
            ' pattern.
            victim.VRPlayerChanged(victim.VRPlayerMenu, New TileItemEventArgs(H.Ctl(Of TileItem)(victim.VRMenuObject, "RADAR")))
            victim.VRMainFormObject.RadarBW.CenterFrequency.Text = "10.65"
            victim.VRMainFormObject.AntennaPars.AntennaType.SelectedItem = Nothing
            Using New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "NO"))
                Click(main, "SetupButton")
            End Using
            ' The empty RXAntennaPattern in the clean dataset is the precondition for the
            ' single-series preview below.
            Assert.Equal("", main.DSclean.Tables("VTVRLink").Rows(0)("RXAntennaPattern").ToString())
            Click(main.HomeFormObject, "AntennaPatternPreview")
            Dim preview = CType(H.Field(main, "AntennaPatternPreviewObj"), AntennaPatternPre)
            Dim chart = H.Ctl(Of ChartControl)(preview, "AntennaChart")
            ' With no receiver pattern, only the interferer series is drawn. Its gain is taken at
            ' the radar's 10.65 GHz centre frequency.
            Assert.Equal(1, chart.Series.Count)
            Assert.StartsWith("Interferer 001", chart.Series(0).Name)
            ' The interferer pattern at 2 deg off axis, as the antenna model gives it at the radar's 10.65 GHz.
            Dim antenna As New AntennaCls(main.DSclean.Tables("ITIRLink").Rows(0), "TX")
            antenna.SetFrequency(10.65)
            Assert.Equal(antenna.getGain(2 * Math.PI / 180), chart.Series(0).Points(10).Values(0), 6)
        End Using
    End Sub

    <Fact>
    Public Sub ComparisonWritesEveryPatternAndTakesTheS672Levels()
        Using main = H.Start()
            ' The private click handler is invoked directly. The comparison window it opens ends
            ' up in the main form's AntennaPatternMgM field.
            H.CallPrivate(main.HomeFormObject, "AntennaPatterns_Click", Nothing, EventArgs.Empty)
            Using all = CType(H.Field(main, "AntennaPatternMgM"), AllAntennaPatternsShow)
                Dim table = File.ReadAllLines("AntennaPattern.txt")
                ' A header of the 26 pattern names, then per angle step an index and gain for each.
                Assert.StartsWith("Parabolic-APP 7 / Annex 6 Parabolic-APP 7 / Annex 3 ", table(0))
                ' Each data row holds an index and a gain for each of the 26 patterns, so 52
                ' tokens. With the header, 361 angle rows make 362 lines.
                Assert.Equal(2 * 26, table(1).Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Length)
                Assert.Equal(1 + 361, table.Length)
                ' A near-in side-lobe level typed for S.672 reaches its curve on REFRESH.
                all.LN672.Text = "-20"
                Click(all, "SimpleButton1")
                Dim chart = H.Ctl(Of ChartControl)(all, "AntennaChart")
                ' Indices are enumerated with Enumerable.Range so the series can be searched by
                ' name with LINQ.
                Dim s672 = Enumerable.Range(0, chart.Series.Count).Select(Function(i) chart.Series(i)).First(Function(s) s.Name = "Parabolic-S.672")
                Dim row = New DataTable()
                ' A one-row table is built with only the transmit columns the antenna model reads:
                ' the window's maximum gain, a 1 m diameter, 90 % efficiency and the same −20
                ' near-in level. The model's gain at 1° and 8.4 GHz must equal point 4 of the
                ' S.672 curve.
                For Each c In {"TXAntennaPattern", "TXGainMaxdB", "TXDiameter", "TXEfficiency", "TXLN"}
                    row.Columns.Add(c)
                Next
                row.Rows.Add("Parabolic-S.672", all.MaxGain.Text, "1", "90", "-20")
                Dim antenna As New AntennaCls(row.Rows(0), "TX")
                antenna.SetFrequency(8.4)
                Assert.Equal(antenna.getGain(Math.PI / 180), s672.Points(4).Values(0), 6)
                ' A zero at point 4 would mean the curve was not drawn there.
                Assert.NotEqual(0, s672.Points(4).Values(0))
                ' A gain typed for 65 % at 12 GHz gives the diameter of the antenna panel's formula.
                all.Frequency.Text = "12"
                ' OnLeave is raised directly because the window recomputes when a field is left,
                ' not when its text changes.
                H.CallPrivate(all.Frequency, "OnLeave", EventArgs.Empty)
                all.Efficiency.Text = "65"
                all.MaxGain.Text = "45"
                H.CallPrivate(all.MaxGain, "OnLeave", EventArgs.Empty)
                ' With G = η(πD/λ)², 45 dB is 31622.8; divided by 0.65 that is 48650. The
                ' wavelength at 12 GHz is λ = 0.0249827 m, so D = √48650 × λ/π ≈ 1.754 m, shown as
                ' "1.75 m".
                Assert.Equal("1.75 m", all.Diameter.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub GsoUtilitiesGiveLookAnglesRaanAndMltan()
        Using main = H.Start()
            Click(main.HomeFormObject, "GSOUtilities")
            Dim tool = CType(H.Field(main, "GSOUtilitiesObj"), GSOUtilities)
            ' The victim earth station at 45 N 10 E, taken over, sees a satellite at 0 E to the south-west.
            main.VictimFormObject.VRMainFormObject.DynES.Latitude.Text = "45"
            main.VictimFormObject.VRMainFormObject.DynES.Longitude.Text = "10"
            ' DateFromVictim takes over the victim earth station at 45 N 10 E. The expected
            ' azimuth of 194.00194° is the satellite west of south.
            Click(tool, "DateFromVictim")
            Assert.Equal({37.22071, 194.00194}, {tool.ElevationGEO, tool.AzimuthGEO}.Select(AddressOf Num))
            Assert.Equal(37980.9344, Num(tool.RangeGEO), 3)
            ' The Earth rotation angle on 2 January 2000 at 06:00.
            tool.EpochDate.DateTime = New Date(2000, 1, 2)
            tool.EpochTime.Text = "06:00:00"
            ' The Earth rotation angle 2π(0.7790572732640 + 1.00273781191135448·Du) with Du = 0.75
            ' day after J2000 gives 1.5311106 turns. The fraction 0.5311106 × 360 is 191.19985°.
            Click(tool, "ComputeGSORAAN")
            Assert.Equal(191.19985, Num(tool.RAAN), 5)
            ' An 18:00 sun-synchronous node on 1 January 2000 at 12:00, and back.
            tool.EpochDateSSO.DateTime = New Date(2000, 1, 1)
            tool.EpochTimeSSO.Text = "12:00:00"
            tool.MLTAN.Text = "18:00:00"
            ' The expected 10.4603° is the mean Sun's right ascension near 280.46° at this epoch
            ' plus 6 h × 15°/h for the 18:00 node, taken modulo 360.
            Click(tool, "ComputeSSORAAN")
            Assert.Equal(10.4603, Num(tool.RAANSSO), 4)
            tool.MLTAN.Text = "00:00:00"
            ' SimpleButton1 works back from the RAAN to the local time of the node. Clearing MLTAN
            ' first proves that the 18:00:00 is recomputed.
            Click(tool, "SimpleButton1")
            Assert.Equal("18:00:00", tool.MLTAN.Text)
            Click(tool, "CloseButton")
            Assert.Null(H.Field(main, "GSOUtilitiesObj"))
        End Using
    End Sub

    ''' <summary>A trajectory of t,x,y,z records, one every step seconds, x growing 1 km/s.</summary>
    Private Shared Sub WritePlainOrbit(file As String, records As Integer, stepSeconds As Integer)
        ' Record i is at t = i·step with x = 7000 + i·step km, y = 0 and z = 100. For example, 7
        ' records every 600 s run from t = 0, x = 7000 to t = 3600, x = 10600.
        IO.File.WriteAllLines(file, Enumerable.Range(0, records).Select(Function(i) $"{i * stepSeconds},{7000 + i * stepSeconds},0,100"))
    End Sub

    <Fact>
    Public Sub AnExternalOrbitIsResampledBesideIt()
        ' The tool writes beside the input: in the working folder for a path it cannot split.
        Dim input = Path.GetFullPath("ToolsTestsOrbit.txt"), output = Path.GetFullPath("Resampled.OUT")
        WritePlainOrbit(input, 7, 600)
        ' The output is removed first, so the file read later was written by this run. File.Delete
        ' does not throw when the file is absent.
        File.Delete(output)
        Try
            Using main = H.Start()
                Click(main.HomeFormObject, "ExternalConversion")
                Dim tool = CType(H.Field(main, "ExternalConversionObj"), ExternalConversionForm)
                Using Answering(input)
                    Click(tool, "LoadButton")
                    ' Seven records 600 s apart span 3600 s, shown as a Duration of 1.
                    Assert.Equal({7.0, 600, 1}, {tool.OrbitPoints, tool.TimeStep, tool.Duration}.Select(AddressOf Num))
                    tool.InterpolationSteps.Text = "3"
                    tool.NewName.Text = "Resampled"
                    ' Three interpolation steps split each 600 s gap into 200 s, so 3600 s gives
                    ' 18 intervals and 19 points.
                    Click(tool, "InterpolateButton")
                End Using
                ' The written file is loaded in its place.
                Assert.Equal({19.0, 200}, {tool.OrbitPoints, tool.TimeStep}.Select(AddressOf Num))
                Click(tool, "CloseButton")
                Assert.Null(H.Field(main, "ExternalConversionObj"))
            End Using
            Dim lines = File.ReadAllLines(output)
            ' Linear interpolation puts x at 7000 + 200 = 7200 for t = 200. Records are written
            ' with seven decimals and a trailing space.
            Assert.Equal("200 7200.0000000 0.0000000 100.0000000 ", lines(1))
            Assert.Equal("3600 10600.0000000 0.0000000 100.0000000 ", lines.Last())
        Finally
            ' Both files are deleted even on failure, because they sit in the shared working
            ' folder.
            File.Delete(input)
            File.Delete(output)
        End Try
    End Sub

    <Fact>
    Public Sub AreaToolBuildsABoxFromAPointAndGivesItsArea()
        Using main = H.Start()
            Click(main.HomeFormObject, "AreaTool")
            Dim tool = CType(H.Field(main, "EarthArea"), SurfaceAreaForm)
            ' One degree of latitude south and about one of longitude east from 10 N 0 E.
            tool.Latitude1.Text = "10"
            tool.Longitude1.Text = "0"
            ' 111.3195 km is one degree of latitude on a sphere of radius 6378.1366 km. 109.63 km
            ' is about 111.3195 × cos 10°, which is one degree of longitude at 10° N. The box is
            ' therefore 9–10 N by 0–1 E.
            tool.South.Text = "111.3195"
            tool.East.Text = "109.63"
            Click(tool, "Compute")
            Assert.Equal(9, Num(tool.LatitudeStart), 2)
            Assert.Equal(10, Num(tool.LatitudeEnd), 6)
            Assert.Equal(0, Num(tool.LongitudeStart), 6)
            Assert.Equal(1, Num(tool.LongitudeEnd), 2)
            ' R² Δλ (sin 10° - sin 9°) for the box the tool built.
            Dim expected = 6378.1366 ^ 2 * (Num(tool.LongitudeEnd) - Num(tool.LongitudeStart)) * Math.PI / 180 * (Math.Sin(Num(tool.LatitudeEnd) * Math.PI / 180) - Math.Sin(Num(tool.LatitudeStart) * Math.PI / 180))
            ' For this box the formula gives about 40680625 × 0.0174533 × 0.017214 ≈ 12222 km².
            ' The tolerance is 0.1 %.
            Assert.Equal(expected, Num(tool.SurfaceArea), expected * 0.001)
            Click(tool, "CloseButton")
            Assert.Null(H.Field(main, "EarthArea"))
        End Using
    End Sub

    ' ---- The rules the tools rest on ----

    <Fact>
    Public Sub TleCataloguesThatAddNothingLeaveTheDatabase()
        Dim folder = NewFolder("Tle")
        Dim sats = Path.Combine(folder, "Sats.SCdb"), broken = Path.Combine(folder, "Broken.tle"), iss = Path.Combine(folder, "Iss.tle")
        File.WriteAllText(broken, IssTle.Substring(0, IssTle.LastIndexOf(vbLf)))
        File.WriteAllText(iss, IssTle)
        Using editor As New DataBaseSatelliteForm
            ' Sats answers NewDB. The broken file answers the first import, and Iss answers the
            ' next two. The second import adds ISS; the third finds nothing new, and the file
            ' still holds one row.
            Using answers = Answering(sats, broken, iss, iss)
                Click(editor, "NewDB")
                Click(editor, "TLEButton")
                Assert.Contains("FILE FORMAT ERROR", answers.Seen.Last())
                Assert.Empty(Rows(sats))
                Click(editor, "TLEButton")
                Click(editor, "TLEButton")
                Assert.Contains("NO NEW SATELLITES", answers.Seen.Last())
            End Using
        End Using
        Assert.Single(Rows(sats))
    End Sub

    <Fact>
    Public Sub RenamingASatelliteToAnIdInUseKeepsBothInTheFile()
        Dim sats = Path.Combine(NewFolder("SameId"), "Sats.SCdb")
        Using editor As New DataBaseSatelliteForm
            Using Answering(sats)
                Click(editor, "NewDB")
            End Using
            editor.ID.Text = "Alpha"
            editor.SemiMajorAxis.Text = "7000"
            Click(editor, "AddItem")
            editor.ID.Text = "Beta"
            editor.SemiMajorAxis.Text = "8000"
            Click(editor, "AddItem")
            editor.ID.Text = "Alpha"
            ' The second row is renamed to Alpha, an ID already in use. Both semi-major axes, 7000
            ' and 8000, must still be in the file. They are sorted because file order is not
            ' asserted.
            Click(editor, "ModifyItem")
        End Using
        Assert.Equal({"7000", "8000"}, Rows(sats).Select(Function(r) r("SemiMajorAxis").ToString()).OrderBy(Function(a) a))
    End Sub

    <Fact>
    Public Sub SatellitePanelKeepsItsDatabaseWhenAFileCannotBeRead()
        Dim folder = NewFolder("BadDb")
        Dim sats = Path.Combine(folder, "Sats.SCdb"), broken = Path.Combine(folder, "Broken.SCdb")
        File.WriteAllText(broken, "not a database")
        Using editor As New DataBaseSatelliteForm
            Using Answering(sats)
                Click(editor, "NewDB")
            End Using
            editor.ID.Text = "Relay"
            Click(editor, "AddItem")
        End Using
        Using panel As New SatDynSubForm
            Using Answering(sats, broken)
                Click(panel, "LoadDB")
                ' The second load picks a file that is not XML. The panel must keep Sats as its
                ' path and keep Relay in its list.
                Click(panel, "LoadDB")
            End Using
            Assert.Equal(sats, panel.DBfilepath)
            Assert.Equal({"Relay"}, CType(panel.ComboBoxStation, ComboBox).Items.Cast(Of String)())
        End Using
    End Sub

    <Theory>
    <InlineData(0, 0, 0, 90, 0, 35768)>
    <InlineData(0, 10, 0, 78.23304, 270, 35881.9599)>
    <InlineData(0, -10, 0, 78.23304, 90, 35881.9599)>
    <InlineData(-45, -10, 0, 37.22071, 14.00194, 37980.9344)>
    <InlineData(-45, 10, 0, 37.22071, 345.99806, 37980.9344)>
    <InlineData(0, 175, -175, 78.23304, 90, 35881.9599)>
    Public Sub GsoLookAnglesFromTheSubSatellitePointToTheSouth(latitude As Double, longitude As Double, satellite As Double, elevation As Double, azimuth As Double, range As Double)
        ' The look angles are asserted straight after the texts are set, with no button press, so
        ' the tool recomputes on input. In the last case, 175 E against a satellite at −175
        ' behaves like a 10° longitude gap (azimuth 90): the difference wraps across the
        ' antimeridian. At 45 S the azimuths mirror the northern ones by 180°.
        Using tool As New GSOUtilities
            tool.LatitudeLocation.Text = latitude.ToString()
            tool.LongitudeLocation.Text = longitude.ToString()
            tool.LongitudeGEO.Text = satellite.ToString()
            Assert.Equal({elevation, azimuth}, {tool.ElevationGEO, tool.AzimuthGEO}.Select(AddressOf Num))
            Assert.Equal(range, Num(tool.RangeGEO), 3)
        End Using
    End Sub

    <Theory>
    <InlineData(0, 10, 0, 10)>
    <InlineData(-180, 180, -90, 90)>
    Public Sub SurfaceAreaOfABoxAndTheBoxOfAnArea(west As Double, east As Double, south As Double, north As Double)
        ' For the whole-globe case this reduces to 4πR².
        Dim exact = 6378.1366 ^ 2 * (east - west) * Math.PI / 180 * (Math.Sin(north * Math.PI / 180) - Math.Sin(south * Math.PI / 180))
        Using tool As New SurfaceAreaForm
            tool.LongitudeStart.Text = west.ToString()
            tool.LongitudeEnd.Text = east.ToString()
            tool.LatitudeStart.Text = south.ToString()
            tool.LatitudeEnd.Text = north.ToString()
            tool.AdjustArea()
            Assert.Equal(exact, Num(tool.SurfaceArea), exact * 0.0001)
            ' With the area fixed, the upper latitude follows the area typed.
            tool.LimitedArea.Checked = True
            tool.LatitudeEnd.Text = south.ToString()
            ' The area is written with the program's en-US culture. With LimitedArea checked,
            ' AdjustArea recovers north from south and the area, to two decimals.
            tool.SurfaceArea.Text = exact.ToString(FormatAndConstantModule.culture_enUS)
            tool.AdjustArea()
            Assert.Equal(north, Num(tool.LatitudeEnd), 2)
        End Using
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ResamplingInterpolatesAndStopsAtTheDuration(oem As Boolean)
        Dim folder = NewFolder("Resample")
        Dim input = Path.Combine(folder, "orbit"), output = Path.Combine(folder, "resampled")
        Dim start As New Date(2020, 1, 1)
        ' Two hours of records every 600 s, x growing 1 km/s.
        If oem Then
            ' Thirteen OEM records at 600 s intervals cover two hours, each with a velocity of 1,
            ' 0, 0.
            IO.File.WriteAllLines(input, {"CCSDS_OEM_VERS = 2.0", "", "META_START", "OBJECT_NAME = TESTSAT", "OBJECT_ID = 2020-001A",
                "CENTER_NAME = EARTH", "REF_FRAME = EME2000", "TIME_SYSTEM = UTC", "START_TIME = 2020-01-01T00:00:00.000",
                "STOP_TIME = 2020-01-01T02:00:00.000", "META_STOP", ""}.Concat(Enumerable.Range(0, 13).Select(
                Function(i) ExternalFileHandlerModule.getOEMTimeTagString(start.AddSeconds(600 * i)) & $" {7000 + 600 * i} 0 100 1 0 0")))
        Else
            WritePlainOrbit(input, 13, 600)
        End If
        ' Halved steps over the first hour only.
        ExternalFileHandlerModule.ExternalConversion(input, output, 2, 1)
        ' Keeping lines with at least four tokens drops the header lines such as "OBJECT_NAME =
        ' TESTSAT". The OEM case also requires a date prefix.
        Dim data = File.ReadAllLines(output).Where(Function(l) l.Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Length >= 4).ToList()
        If oem Then
            ' The rewritten stop time shows that the OEM header follows the one-hour cut.
            Assert.Contains("STOP_TIME = 2020-01-01T01:00:00.000", File.ReadAllText(output))
            data = data.Where(Function(l) l.StartsWith("2020")).ToList()
            Assert.StartsWith("2020-01-01T00:05:00.000 7300.0000000 ", data(1))
            Assert.StartsWith("2020-01-01T01:00:00.000 10600.0000000 ", data.Last())
        Else
            Assert.StartsWith("300 7300.0000000 ", data(1))
            Assert.StartsWith("3600 10600.0000000 ", data.Last())
        End If
        Assert.Equal(13, data.Count)
    End Sub

    ''' <summary>OEM time tags may leave out the fraction of a second: the resampled copy keeps their dates.</summary>
    <Fact>
    Public Sub ResamplingReadsOemTimeTagsWithoutAFraction()
        Dim folder = NewFolder("WholeSeconds")
        Dim input = Path.Combine(folder, "orbit"), output = Path.Combine(folder, "resampled")
        IO.File.WriteAllLines(input, {"CCSDS_OEM_VERS = 2.0", "", "META_START", "OBJECT_NAME = TESTSAT", "OBJECT_ID = 2020-001A",
            "CENTER_NAME = EARTH", "REF_FRAME = EME2000", "TIME_SYSTEM = UTC", "START_TIME = 2020-01-01T00:00:00",
            "STOP_TIME = 2020-01-01T00:20:00", "META_STOP", "", "2020-01-01T00:00:00 7000 0 100 1 0 0",
            "2020-01-01T00:10:00 7600 0 100 1 0 0", "2020-01-01T00:20:00 8200 0 100 1 0 0"})
        ' The midpoint at 00:05 is expected with x = 7300 and a ".000" fraction added to the time
        ' tag.
        ExternalFileHandlerModule.ExternalConversion(input, output, 2, 1)
        Assert.Contains("2020-01-01T00:05:00.000 7300.0000000 ", File.ReadAllText(output))
    End Sub

    <Fact>
    Public Sub AUserDesignedPatternsDeepNullsSetTheDisplayRange()
        Dim table As New DataTable
        For Each c In {"TXAntennaPattern", "TXUserAngle", "TXUserGain"}
            table.Columns.Add(c)
        Next
        ' Gains of 10, −45 and −45 at 0°, 20° and 180° make −45 the deepest value, which becomes
        ' the display's lower bound.
        table.Rows.Add("User-Design", "0;20;180", "10;-45;-45")
        Using display As New AntennaPatternDisplay
            display.AddAntennaPattern(New AntennaCls(table.Rows(0), "TX"), New DataTable, New Series("UDA", ViewType.Line), Color.Red)
            Assert.Equal(-45.0, display.YMin)
        End Using
    End Sub

End Class
