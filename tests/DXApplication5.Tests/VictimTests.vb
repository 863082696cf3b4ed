Imports DXApplication5
Imports DevExpress.XtraEditors

''' <summary>
''' The victim page: edits made on MainForm's victim page reach the VTVRLink row when the
''' user goes back to the setup page, and come back when the setup is loaded again.
''' </summary>
<ClosesItsWindows>
Public Class VictimTests

    ''' <summary>Clicks a tile of a victim menu the way the mouse does (press and release over it).</summary>
    Private Shared Sub ClickTile(menu As VictimMenuTile, name As String)
        ' Goes through the tile control's private hit-test data instead of moving a real cursor,
        ' so the click runs through the same handlers a mouse press and release would.
        Dim tiles = menu.TileControl1
        ' TileBounds pairs each tile item with its rectangle in the control's coordinates; the
        ' cast fails if that private member returns anything of another shape.
        Dim bounds = CType(MainFormBehindLicence.CallPrivate(tiles, "TileBounds"), List(Of KeyValuePair(Of TileItem, Rectangle)))
        ' First throws when no tile carries the given name, so a misspelt tile name stops the test
        ' here instead of clicking nothing.
        Dim r = bounds.First(Function(t) t.Key.Name = name).Value
        ' The point is the centre of the tile, so the press and the release both fall inside it:
        ' for a tile at (10, 20) of size 100 x 40 the point is (60, 40), and integer division
        ' keeps it whole.
        Dim p As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        ' Down and then up at the same point mirrors a press and release over one tile.
        MainFormBehindLicence.CallPrivate(tiles, "OnMouseDown", p)
        MainFormBehindLicence.CallPrivate(tiles, "OnMouseUp", p)
    End Sub

    ''' <summary>Goes back to the setup page, saves the setup as the program does and opens it in a new main window.</summary>
    Private Shared Function LeaveSaveAndLoad(ByRef main As MainFormBehindLicence, name As String) As DataRow
        ' Clicking the setup button is what leaves the victim page, and that step carries the
        ' page's edits into DSworking; storing before it would write the values from before the
        ' edits.
        MainFormBehindLicence.Ctl(Of SimpleButton)(main, "SetupButton").PerformClick()
        ' The row is taken from the old window's dataset before that window is disposed, so
        ' assertions on it check what was written to the file, while the new window shows what was
        ' read back.
        Dim row As DataRow = main.DSworking.Tables("VTVRLink").Rows(0)
        ' The name keeps each test's setup file apart from the others' in the program's setup
        ' folder.
        Dim file = Path.Combine(FormatAndConstantModule.SetupFolder, name & ".xml")
        ' Called with both datasets and the window, as the program's own save does.
        UItoDSModule.StoreSetup(main.DSworking, main.DSclean, main, file)
        ' The old window is disposed before the new one starts, so only one main window exists at
        ' a time; main is ByRef, so the caller's variable then points at the reloaded window and
        ' the caller's Finally disposes that one.
        main.Dispose()
        ' Starting with a file path opens the main window on the stored setup.
        main = MainFormBehindLicence.Start(file)
        ' The victim page is shown again so its panels are filled from the loaded setup before the
        ' caller inspects them; the sun-synchronous test relies on this step to derive the right
        ' ascension again.
        MainFormBehindLicence.Ctl(Of SimpleButton)(main, "VictimButton").PerformClick()
        Return row
    End Function

    ''' <summary>
    ''' Answers the file dialogs with the given files in turn, and every other pop-up with NO/OK (so the offer to align the
    ''' setup epoch with the victim's is declined).
    ''' </summary>
    Private Shared Function Answer(ParamArray files As String()) As DialogAnswerer
        ' The queue hands out the files in the order the file dialogs appear; a file dialog beyond
        ' the last given file makes Dequeue throw.
        Dim nextFile As New Queue(Of String)(files)
        Return New DialogAnswerer(
            Sub(d)
                ' A dialog counts as a file dialog when it has an Open or Save button; the
                ' ampersand is stripped because access-key markers such as "&Open" are part of the
                ' button text.
                If DialogAnswerer.AllControls(d).OfType(Of Button)().Any(Function(b) b.Text.Replace("&", "") = "Open" Or b.Text.Replace("&", "") = "Save") Then
                    DialogAnswerer.ChooseFile(d, nextFile.Dequeue())
                Else
                    ' Every other pop-up is handed to Press with NO, OK and Cancel as the buttons
                    ' to use, which is how the offer to align the epochs gets declined.
                    DialogAnswerer.Press(d, "NO", "OK", "Cancel")
                End If
            End Sub)
    End Function

    ''' <summary>The pop-ups seen, but for the offer to align the epochs.</summary>
    Private Shared Function Problems(answers As DialogAnswerer) As IEnumerable(Of String)
        ' Seen texts containing "allign" are the expected epoch offer, and those starting with
        ' Open or Save are the file dialogs answered on purpose; anything left is an unexpected
        ' message, and the tests assert that nothing is left.
        Return answers.Seen.Where(Function(t) Not t.Contains("allign") And Not t.StartsWith("Open") And Not t.StartsWith("Save"))
    End Function

    ''' <summary>Writes a one-row database file the way the program's DataSet XML holds it.</summary>
    Private Shared Function WriteDB(file As String, table As String, ParamArray fields As String()) As String
        ' The DataSet is named after the file, so the XML's root element carries the file name.
        Dim ds As New DataSet(Path.GetFileName(file))
        ds.Tables.Add(table)
        ' fields alternates column name and value, with names at even indexes and values at odd
        ' ones; ("ID", "SAT-DB", "Eccentricity", "0.001") gives columns ID and Eccentricity.
        For i = 0 To fields.Length - 1 Step 2
            ' Columns are added without a type, so each is a String column and the values are
            ' written exactly as given.
            ds.Tables(table).Columns.Add(fields(i))
        Next
        ' The single row is built from the odd-index entries; with an odd count the last name
        ' still gets a column but no value, since fields.Length \ 2 rounds down.
        ds.Tables(table).Rows.Add(Enumerable.Range(0, fields.Length \ 2).Select(Function(i) CObj(fields(2 * i + 1))).ToArray())
        ' Written to the temp folder and returned as a full path so it can be queued for the
        ' open-file dialog.
        Dim full = Path.Combine(Path.GetTempPath(), file)
        ' WriteSchema puts the schema ahead of the data, so the column definitions travel with the
        ' row.
        ds.WriteXml(full, XmlWriteMode.WriteSchema)
        Return full
    End Function

    <Fact>
    Public Sub ReceiverTypeIsChosenStoredAndLoaded()
        ' No files are queued, so any file dialog in this test would make the answerer throw.
        Using answers = Answer()
            Dim main = MainFormBehindLicence.Start()
            Try
                ' Shows the victim page; VictimFormObject is read only after this click.
                MainFormBehindLicence.Ctl(Of SimpleButton)(main, "VictimButton").PerformClick()
                Dim victim = main.VictimFormObject
                ' ButtonRX brings the receiver side forward, so its tile menu is the one clicked
                ' next.
                victim.ButtonRX.PerformClick()
                ClickTile(victim.VRMenuObject, "RADAR")
                Assert.Equal("RADAR", victim.VRPlayerType)
                ' The chosen type's panel is expected as the first control of PC1, so picking a
                ' type swaps the panel shown there.
                Assert.Same(victim.VRMainFormObject.DynRadar, victim.VRMainFormObject.PC1.Controls(0))
                victim.VRMainFormObject.DynRadar.ID.Text = "Radar 7"
                victim.VRMainFormObject.DynRadar.Longitude.Text = "12.5"
                Dim row = LeaveSaveAndLoad(main, "VictimV1")
                Assert.Equal("RADAR", row("RXPlayerType"))
                ' Picking a radar receiver leaves the transmitter side stored as "NONE (Radar)",
                ' although the test never touched the transmitter.
                Assert.Equal("NONE (Radar)", row("TXPlayerType"))
                Assert.Equal("12.5", row("RXLongitude"))
                ' The reloaded window has new form objects, so victim is fetched again; the old
                ' reference belongs to the disposed window.
                victim = main.VictimFormObject
                Assert.Equal("RADAR", victim.VRPlayerType)
                Assert.Equal("Radar 7", victim.VRMainFormObject.DynRadar.ID.Text)
                ' Compared as numbers through TextBoxToDouble, since the reloaded box may format
                ' 12.5 differently from the text that was typed.
                Assert.Equal(12.5, FormatAndConstantModule.TextBoxToDouble(victim.VRMainFormObject.DynRadar.Longitude.Text))
                Assert.Same(victim.VRMainFormObject.DynRadar, victim.VRMainFormObject.PC1.Controls(0))
            Finally
                ' Disposal sits in Finally so a failed assertion still closes the window; it
                ' disposes whichever window main points at after LeaveSaveAndLoad.
                main.Dispose()
            End Try
            ' Checked after the window is closed, so pop-ups raised up to and including disposal
            ' are counted.
            Assert.Empty(Problems(answers))
        End Using
    End Sub

    <Fact>
    Public Sub TransmitterTypeIsChosenStoredAndLoaded()
        Using answers = Answer()
            Dim main = MainFormBehindLicence.Start()
            Try
                MainFormBehindLicence.Ctl(Of SimpleButton)(main, "VictimButton").PerformClick()
                Dim victim = main.VictimFormObject
                ' ButtonTX brings the transmitter tile menu forward before the GSO tile is
                ' clicked.
                victim.ButtonTX.PerformClick()
                ClickTile(victim.VTMenuObject, "GSO")
                Assert.Equal("GSO", victim.VTPlayerType)
                Assert.Same(victim.VTMainFormObject.DynGSO, victim.VTMainFormObject.PC1.Controls(0))
                ' A negative longitude checks that the sign survives the round trip; "-30.25" is
                ' stored verbatim in TXLongitude.
                victim.VTMainFormObject.DynGSO.GSOLongitude.Text = "-30.25"
                victim.VTMainFormObject.DynGSO.ID.Text = "GEO-A"
                Dim row = LeaveSaveAndLoad(main, "VictimV2")
                Assert.Equal("GSO", row("TXPlayerType"))
                Assert.Equal("-30.25", row("TXLongitude"))
                victim = main.VictimFormObject
                Assert.Equal("GSO", victim.VTPlayerType)
                Assert.Equal("GEO-A", victim.VTMainFormObject.DynGSO.ID.Text)
                Assert.Equal(-30.25, FormatAndConstantModule.TextBoxToDouble(victim.VTMainFormObject.DynGSO.GSOLongitude.Text))
            Finally
                main.Dispose()
            End Try
            Assert.Empty(Problems(answers))
        End Using
    End Sub

    <Fact>
    Public Sub OrbitEntryDerivesApogeePerigeePeriodAndAnomalies()
        Using answers = Answer()
            Dim main = MainFormBehindLicence.Start()
            Try
                MainFormBehindLicence.Ctl(Of SimpleButton)(main, "VictimButton").PerformClick()
                ' The transmitter's orbit panel is used directly, without choosing a tile first.
                Dim sat = main.VictimFormObject.VTMainFormObject.DynSat
                ' Setting Text is enough to fill the derived boxes checked below; no key or focus
                ' events are raised here.
                sat.SemiMajorAxis.Text = "7378.1366"
                sat.Eccentricity.Text = "0.1"
                sat.MeanAnomaly.Text = "90"
                ' Apogee height is a(1 + e) - Re: 7378.1366 x 1.1 = 8115.9503, less 6378.1366
                ' gives 1737.8137; the perigee is 7378.1366 x 0.9 - 6378.1366 = 262.1863.
                Assert.Equal(1737.8137, FormatAndConstantModule.TextBoxToDouble(sat.Apogee.Text), 3)
                Assert.Equal(262.1863, FormatAndConstantModule.TextBoxToDouble(sat.Perigee.Text), 3)
                ' RevolutionTime shows minutes, whereas ComputeRevolutionTime returns seconds.
                Assert.Equal(105.118, FormatAndConstantModule.TextBoxToDouble(sat.RevolutionTime.Text), 2)
                ' A mean anomaly of 90 deg at e = 0.1 gives a true anomaly near 101.38 deg; only
                ' one decimal is compared here.
                Assert.Equal(101.40, FormatAndConstantModule.TextBoxToDouble(sat.TrueAnomaly.Text), 1)
                ' Editing the perigee keeps the apogee and recomputes the axis: (1737.8137 + 1000)
                ' / 2 + 6378.1366 = 7747.0435.
                sat.Perigee.Text = "1000"
                Assert.Equal(7747.0435, FormatAndConstantModule.TextBoxToDouble(sat.SemiMajorAxis.Text), 3)
                Dim row = LeaveSaveAndLoad(main, "VictimV3")
                ' The row holds the axis as text in invariant format, hence the parse with
                ' InvariantCulture.
                Assert.Equal(7747.0435, Double.Parse(row("TXSemiMajorAxis"), Globalization.CultureInfo.InvariantCulture), 3)
                sat = main.VictimFormObject.VTMainFormObject.DynSat
                Assert.Equal(7747.0435, FormatAndConstantModule.TextBoxToDouble(sat.SemiMajorAxis.Text), 3)
                Assert.Equal(1000.0, FormatAndConstantModule.TextBoxToDouble(sat.Perigee.Text), 3)
                ' The apogee derived earlier comes back with the new perigee after the reload,
                ' compared to two decimals.
                Assert.Equal(1737.81, FormatAndConstantModule.TextBoxToDouble(sat.Apogee.Text), 2)
                Assert.Equal(90.0, FormatAndConstantModule.TextBoxToDouble(sat.MeanAnomaly.Text), 3)
            Finally
                main.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SunSynchronousRightAscensionFollowsMltanAndTheEpoch()
        Using answers = Answer()
            Dim main = MainFormBehindLicence.Start()
            Try
                ' An epoch of 2000-01-01 12:00 is the reference instant of the formula, so the
                ' mean sun term is exactly its base 280.4606 deg.
                main.HomeFormObject.EpochDate.DateTime = New Date(2000, 1, 1)
                main.HomeFormObject.EpochTime.Text = "12:00:00"
                MainFormBehindLicence.Ctl(Of SimpleButton)(main, "VictimButton").PerformClick()
                Dim sat = main.VictimFormObject.VTMainFormObject.DynSat
                ' Turning on the sun-synchronous option sets the right ascension straight away;
                ' 100.46 is what the formula gives for an MLTAN of 00:00, 280.46 + 15 x (0 - 12).
                sat.SSObutton.PerformClick()
                Assert.Equal(100.46, FormatAndConstantModule.TextBoxToDouble(sat.RightAscension.Text), 2)
                sat.MLTAN.Text = "18:00:00"
                ' A key-up is raised by hand after the text is set, since the recalculation
                ' checked next is expected from typing, not from setting Text alone.
                MainFormBehindLicence.CallPrivate(sat.MLTAN, "OnKeyUp", New KeyEventArgs(Keys.D0))
                ' 280.46 + 15 x (18 - 12) = 370.46, wrapped into [0, 360) as 10.46.
                Assert.Equal(10.46, FormatAndConstantModule.TextBoxToDouble(sat.RightAscension.Text), 2)
                Dim row = LeaveSaveAndLoad(main, "VictimV4")
                ' Flags are stored as the strings "True" or "False" and times as hh:mm:ss text.
                Assert.Equal("True", row("TXSSO"))
                Assert.Equal("18:00:00", row("TXMLTAN"))
                sat = main.VictimFormObject.VTMainFormObject.DynSat
                Assert.True(sat.SSObutton.Checked)
                Assert.Equal("18:00:00", sat.MLTAN.Text)
                ' Showing the page derives the right ascension again from the loaded setup's epoch.
                Assert.Equal(10.46, FormatAndConstantModule.TextBoxToDouble(sat.RightAscension.Text), 2)
            Finally
                main.Dispose()
            End Try
            Assert.Empty(Problems(answers))
        End Using
    End Sub

    <Fact>
    Public Sub SatelliteIsPickedFromTheSatelliteDatabase()
        ' The field names match the columns of a satellite database record; the epoch date is
        ' day/month/year text.
        Dim db = WriteDB("VictimV5.SCdb", "SatelliteDatabase", "ID", "SAT-DB", "SemiMajorAxis", "7078.1366", "Eccentricity", "0.001",
                         "PerigeeArgument", "45", "RightAscension", "120", "Inclination", "98.2", "MeanAnomaly", "10",
                         "EpochDate", "15/03/2021", "EpochTime", "06:30:00")
        ' The single queued file answers the open dialog that the LoadDB button raises.
        Using answers = Answer(db)
            Dim main = MainFormBehindLicence.Start()
            Try
                MainFormBehindLicence.Ctl(Of SimpleButton)(main, "VictimButton").PerformClick()
                Dim sat = main.VictimFormObject.VTMainFormObject.DynSat
                sat.LoadDB.PerformClick()
                ' One entry per database row, so the one-row file gives one station.
                Assert.Equal(1, sat.ComboBoxStation.Properties.Items.Count)
                ' Selecting the entry copies the record into the panel, which then derives the
                ' apogee from it.
                sat.ComboBoxStation.SelectedIndex = 0
                Assert.Equal("SAT-DB", sat.ID.Text)
                ' 7078.1366 x 1.001 - 6378.1366 = 707.078 km.
                Assert.Equal(707.078, FormatAndConstantModule.TextBoxToDouble(sat.Apogee.Text), 3)
                Dim row = LeaveSaveAndLoad(main, "VictimV5")
                Assert.Equal("SAT-DB", row("TXPlayerID"))
                Assert.Equal("98.2", row("TXInclination"))
                ' The record's epoch is stored exactly as given, day first.
                Assert.Equal("15/03/2021", row("TXEpochDate"))
                Assert.Equal("06:30:00", row("TXEpochTime"))
                sat = main.VictimFormObject.VTMainFormObject.DynSat
                Assert.Equal("SAT-DB", sat.ID.Text)
                ' The right ascension was set only through the database, so this shows a field
                ' never typed still survives the reload.
                Assert.Equal(120.0, FormatAndConstantModule.TextBoxToDouble(sat.RightAscension.Text), 3)
                Assert.Equal(New Date(2021, 3, 15), sat.EpochDate.DateTime.Date)
            Finally
                main.Dispose()
            End Try
            Assert.Empty(Problems(answers))
        End Using
    End Sub

    <Fact>
    Public Sub EarthStationIsPickedFromTheEarthStationDatabase()
        ' An earth-station record of identifier, longitude, latitude and altitude, written the
        ' same way as the satellite file.
        Dim db = WriteDB("VictimV6.ESdb", "EarthStationDatabase", "ID", "Kiruna", "Longitude", "20.96", "Latitude", "67.86", "Altitude", "0.4")
        Using answers = Answer(db)
            Dim main = MainFormBehindLicence.Start()
            Try
                MainFormBehindLicence.Ctl(Of SimpleButton)(main, "VictimButton").PerformClick()
                ' DynES sits on the receiver side and is used without choosing a tile.
                Dim es = main.VictimFormObject.VRMainFormObject.DynES
                es.LoadDB.PerformClick()
                es.ComboBoxStation.SelectedIndex = 0
                Assert.Equal("Kiruna", es.ID.Text)
                ' A field the database does not supply, typed after the pick, is stored next to
                ' the picked ones as RXMinElevation.
                es.MinimumElevation.Text = "5"
                Dim row = LeaveSaveAndLoad(main, "VictimV6")
                Assert.Equal("Kiruna", row("RXPlayerID"))
                Assert.Equal("67.86", row("RXLatitude"))
                Assert.Equal("5", row("RXMinElevation"))
                es = main.VictimFormObject.VRMainFormObject.DynES
                Assert.Equal("Kiruna", es.ID.Text)
                Assert.Equal(20.96, FormatAndConstantModule.TextBoxToDouble(es.Longitude.Text), 3)
                Assert.Equal(0.4, FormatAndConstantModule.TextBoxToDouble(es.Altitude.Text), 3)
            Finally
                main.Dispose()
            End Try
            Assert.Empty(Problems(answers))
        End Using
    End Sub

    ''' <summary>A CCSDS OEM file of three records one minute apart, from 15/03/2021 06:00:00.</summary>
    Private Shared Function WriteOEM(file As String) As String
        Dim full = Path.Combine(Path.GetTempPath(), file)
        ' Records are one minute apart with epoch, position and velocity, so the detected step is
        ' 60 s over 3 records; the metadata carries EME2000 and UTC, which the format check
        ' requires.
        IO.File.WriteAllLines(full, {"CCSDS_OEM_VERS = 2.0", "CREATION_DATE = 2021-03-01T00:00:00.000", "ORIGINATOR = TEST", "",
            "META_START", "OBJECT_NAME = OEM-SC", "OBJECT_ID = 2021-001A", "CENTER_NAME = EARTH", "REF_FRAME = EME2000",
            "TIME_SYSTEM = UTC", "START_TIME = 2021-03-15T06:00:00.000", "STOP_TIME = 2021-03-15T06:02:00.000", "META_STOP", "",
            "2021-03-15T06:00:00.000 7000.0 0.0 0.0 0.0 7.546 0.0",
            "2021-03-15T06:01:00.000 6994.0 452.7 0.0 -0.487 7.530 0.0",
            "2021-03-15T06:02:00.000 6976.0 904.2 0.0 -0.972 7.483 0.0"})
        Return full
    End Function

    ''' <summary>A time, x, y, z file of four records ten seconds apart.</summary>
    Private Shared Function WriteTXYZ(file As String) As String
        Dim full = Path.Combine(Path.GetTempPath(), file)
        ' Each line is time in seconds and then x, y, z, comma-separated; the step detected from
        ' it is 10 s over 4 records.
        IO.File.WriteAllLines(full, {"0,7000.0,0.0,0.0", "10,6999.6,75.5,0.0", "20,6998.4,150.9,0.0", "30,6996.3,226.4,0.0"})
        Return full
    End Function

    <Fact>
    Public Sub ExternalTrajectoryFilesOfBothKindsAreLoadedStoredAndReloaded()
        ' Both paths are queued in the order the two load buttons are pressed below, the OEM file
        ' first.
        Dim oem = WriteOEM("VictimV7.oem"), txyz = WriteTXYZ("VictimV7.txt")
        Using answers = Answer(oem, txyz)
            Dim main = MainFormBehindLicence.Start()
            Try
                MainFormBehindLicence.Ctl(Of SimpleButton)(main, "VictimButton").PerformClick()
                Dim victim = main.VictimFormObject
                victim.ButtonTX.PerformClick()
                ' "EXT" selects the external-trajectory panel for the transmitter.
                ClickTile(victim.VTMenuObject, "EXT")
                Dim tx = victim.VTMainFormObject.DynExt
                tx.LoadButton.PerformClick()
                tx.ID.Text = "OEM-SC"
                Assert.EndsWith("VictimV7.oem", tx.ExternalFile.Text)
                ' Epoch date and time are taken from the first OEM record, and the epoch box is
                ' disabled since the file fixes it.
                Assert.Equal(New Date(2021, 3, 15), tx.EpochDate.DateTime.Date)
                Assert.Equal("06:00:00", tx.EpochTime.Text)
                Assert.False(tx.EpochDate.Enabled)
                ' OrbitPoints counts the state records, 3 here.
                Assert.Equal("3", tx.OrbitPoints.Text)
                victim.ButtonRX.PerformClick()
                ClickTile(victim.VRMenuObject, "EXT")
                Dim rx = victim.VRMainFormObject.DynExt
                rx.LoadButton.PerformClick()
                rx.ID.Text = "Relay"
                ' The time, x, y, z file gives a 10 s step and 4 points; its epoch box stays
                ' enabled, as such a file carries no date.
                Assert.Equal(10.0, FormatAndConstantModule.TextBoxToDouble(rx.TimeStep.Text))
                Assert.Equal("4", rx.OrbitPoints.Text)
                Assert.True(rx.EpochDate.Enabled)
                Dim row = LeaveSaveAndLoad(main, "VictimV7")
                ' The full temp paths are stored, not just the file names.
                Assert.Equal(oem, row("TXExternalFileName"))
                Assert.Equal(txyz, row("RXExternalFileName"))
                victim = main.VictimFormObject
                Assert.Equal("OEM-SC", victim.VTMainFormObject.DynExt.ID.Text)
                Assert.Equal("Relay", victim.VRMainFormObject.DynExt.ID.Text)
                Assert.EndsWith("VictimV7.oem", victim.VTMainFormObject.DynExt.ExternalFile.Text)
                Assert.Equal("3", victim.VTMainFormObject.DynExt.OrbitPoints.Text)
                Assert.Equal("4", victim.VRMainFormObject.DynExt.OrbitPoints.Text)
            Finally
                main.Dispose()
            End Try
            Assert.Empty(Problems(answers))
        End Using
    End Sub

    <Theory>
    <InlineData("GSO")>
    <InlineData("AIRPLANE")>
    <InlineData("RADAR")>
    <InlineData("FSS")>
    <InlineData("AIRBORNE")>
    <InlineData("PS")>
    Public Sub ReceiverPositionAndSensorFormsAreStoredAndLoaded(receiver As String)
        Using answers = Answer()
            Dim main = MainFormBehindLicence.Start()
            Try
                MainFormBehindLicence.Ctl(Of SimpleButton)(main, "VictimButton").PerformClick()
                main.VictimFormObject.ButtonRX.PerformClick()
                ClickTile(main.VictimFormObject.VRMenuObject, receiver)
                Dim vr = main.VictimFormObject.VRMainFormObject
                ' Each type fills fields of the sub-panels it shows, and the second Select checks
                ' the same fields after the reload.
                Select Case receiver
                    Case "GSO"
                        vr.DynGSO.GSOLongitude.Text = "19.2"
                    Case "AIRPLANE", "AIRBORNE"
                        vr.DynAirplane.LongitudeStart.Text = "5"
                        vr.DynAirplane.AltitudeEnd.Text = "11"
                        ' AIRPLANE and AIRBORNE share the airplane position panel; the airborne
                        ' parameters are typed for both, though only the AIRBORNE case checks them
                        ' after the reload.
                        vr.AirbornePars.TiltAngle.Text = "-10"
                        vr.AirbornePars.DataLoopBW.Text = "2000"
                    Case "RADAR"
                        vr.RadarBW.CenterFrequency.Text = "5.6"
                        vr.RadarBW.BW.Text = "500"
                        vr.RadarBW.RotationSpeed.Text = "36"
                    Case "FSS"
                        vr.DynVRFSS.Latitude.Text = "45"
                        vr.FSSPars.Azimuth.Text = "180"
                        ' FDP is switched on before AzimuthEnd is typed; the end azimuth is stored
                        ' as FDPAzimuthEnd.
                        vr.FSSPars.FDP.PerformClick()
                        vr.FSSPars.AzimuthEnd.Text = "270"
                        vr.FSSPars.CenterFrequency.Text = "18"
                    Case "PS"
                        vr.PSpars.LinearPS.PerformClick()
                        vr.PSpars.ScanStart.Text = "-45"
                        vr.PSfrequency.Frequency.Text = "10.65"
                        ' RS2017 opens a separate form whose LatitudeEnd is stored as
                        ' LatitudeUpper; the CloseButton only hides it, as the later reads of its
                        ' fields show.
                        vr.PSfrequency.RS2017.PerformClick()
                        Assert.True(vr.PSfrequency.RS2017FormObj.Visible)
                        vr.PSfrequency.RS2017FormObj.LatitudeEnd.Text = "50"
                        vr.PSfrequency.RS2017FormObj.CloseButton.PerformClick()
                        Assert.False(vr.PSfrequency.RS2017FormObj.Visible)
                End Select
                ' The receiver name is part of the setup name, so each theory case stores its own
                ' file.
                Dim row = LeaveSaveAndLoad(main, "VictimV8" & receiver)
                Assert.Equal(receiver, row("RXPlayerType"))
                vr = main.VictimFormObject.VRMainFormObject
                Assert.Equal(receiver, main.VictimFormObject.VRPlayerType)
                Select Case receiver
                    Case "GSO"
                        Assert.Equal("19.2", row("RXLongitude"))
                        Assert.Equal(19.2, FormatAndConstantModule.TextBoxToDouble(vr.DynGSO.GSOLongitude.Text))
                    Case "AIRPLANE"
                        ' These columns carry no RX prefix, unlike the position fields.
                        Assert.Equal("11", row("AltitudeEnd"))
                        Assert.Equal(5.0, FormatAndConstantModule.TextBoxToDouble(vr.DynAirplane.LongitudeStart.Text))
                        ' For an airplane receiver the loop parameters panel is the one shown in
                        ' PC3.
                        Assert.Same(vr.LoopPars, vr.PC3.Controls(0))
                    Case "AIRBORNE"
                        Assert.Equal("-10", row("RadarTiltAngle"))
                        ' BWDataLoop holds the panel's bandwidth times 1000: 2000 becomes
                        ' "2000000" here, and for the radar 500 becomes "500000".
                        Assert.Equal("2000000", row("BWDataLoop"))
                        Assert.Equal(11.0, FormatAndConstantModule.TextBoxToDouble(vr.DynAirplane.AltitudeEnd.Text))
                        Assert.Equal(2000.0, FormatAndConstantModule.TextBoxToDouble(vr.AirbornePars.DataLoopBW.Text))
                    Case "RADAR"
                        Assert.Equal("5.6", row("Frequency"))
                        Assert.Equal("500000", row("BWDataLoop"))
                        Assert.Equal(36.0, FormatAndConstantModule.TextBoxToDouble(vr.RadarBW.RotationSpeed.Text))
                        Assert.Equal(500.0, FormatAndConstantModule.TextBoxToDouble(vr.RadarBW.BW.Text))
                    Case "FSS"
                        Assert.Equal("True", row("FDPmode"))
                        Assert.Equal("270", row("FDPAzimuthEnd"))
                        Assert.True(vr.FSSPars.FDP.Checked)
                        Assert.Equal(45.0, FormatAndConstantModule.TextBoxToDouble(vr.DynVRFSS.Latitude.Text))
                        Assert.Equal(180.0, FormatAndConstantModule.TextBoxToDouble(vr.FSSPars.Azimuth.Text))
                        Assert.Equal(18.0, FormatAndConstantModule.TextBoxToDouble(vr.FSSPars.CenterFrequency.Text))
                    Case "PS"
                        ' A checked LinearPS is stored as "LINEAR".
                        Assert.Equal("LINEAR", row("SensorMode"))
                        Assert.Equal("50", row("LatitudeUpper"))
                        Assert.True(vr.PSpars.LinearPS.Checked)
                        Assert.Equal(-45.0, FormatAndConstantModule.TextBoxToDouble(vr.PSpars.ScanStart.Text))
                        Assert.Equal(10.65, FormatAndConstantModule.TextBoxToDouble(vr.PSfrequency.Frequency.Text))
                        Assert.True(vr.PSfrequency.RS2017.Checked)
                        Assert.Equal(50.0, FormatAndConstantModule.TextBoxToDouble(vr.PSfrequency.RS2017FormObj.LatitudeEnd.Text))
                End Select
            Finally
                ' The RS2017 form is a window of its own, disposed explicitly before the main
                ' window; it is reached through the reloaded window.
                main.VictimFormObject.VRMainFormObject.PSfrequency.RS2017FormObj.Dispose()
                main.Dispose()
            End Try
            Assert.Empty(Problems(answers))
        End Using
    End Sub

    <Fact>
    Public Sub ReceiverHardwareLoopsIficTransmitterAndModulationAreStoredAndLoaded()
        Using answers = Answer()
            Dim main = MainFormBehindLicence.Start()
            Try
                MainFormBehindLicence.Ctl(Of SimpleButton)(main, "VictimButton").PerformClick()
                Dim vt = main.VictimFormObject.VTMainFormObject, vr = main.VictimFormObject.VRMainFormObject
                ' The frequency box is in GHz, as the gain worked below at 2.2 GHz shows.
                vt.TXPars.Frequency.Text = "2.2"
                vt.TXPars.TXPower.Text = "13"
                ' A square-wave index of 2 rad leaves a carrier of |cos 2| = 0.416, 7.62 dB down.
                vt.ModulationPars.ModulationType.SelectedItem = "Squarewave Subcarrier"
                vt.ModulationPars.ModulationIndex.Text = "2"
                ' 20 log10(0.416) = -7.62 dB; the box shows the suppression as a positive number.
                Assert.Equal(7.62, FormatAndConstantModule.TextBoxToDouble(vt.ModulationPars.CarrierSupp.Text), 2)
                vt.ModulationPars.ModulationType.SelectedItem = "QPSK"
                ' With QPSK and a symbol rate of 64 the receiver proposes its loop values: a data
                ' loop bandwidth of 32, half the symbol rate, and a squaring loss of 12.
                vt.TXPars.SymbolRate.Text = "64"
                Assert.Equal(32.0, FormatAndConstantModule.TextBoxToDouble(vr.LoopPars.DataLoopBW.Text))
                Assert.Equal(12.0, FormatAndConstantModule.TextBoxToDouble(vr.LoopPars.SquaringLoss.Text))
                ' The proposed loop values are overwritten by hand, so the reload can tell stored
                ' values from proposed ones.
                vr.LoopPars.CarrierLoopBW.Text = "0.5"
                vr.LoopPars.DataLoopBW.Text = "20"
                vr.LoopPars.SquaringLoss.Text = "9"
                vr.HWPars.NoiseTemp.Text = "290"
                vr.HWPars.FeederLoss.Text = "1"
                ' 1 m, 90 % at 2.2 GHz: 26.80 dBi; G/T = 26.80 - 1 - 10 log10(290).
                Assert.Equal(26.8, FormatAndConstantModule.TextBoxToDouble(vr.AntennaPars.MaxGain.Text), 2)
                ' 26.80 - 1 - 24.62 = 1.18 dB/K.
                Assert.Equal(1.18, FormatAndConstantModule.TextBoxToDouble(vr.HWPars.GT.Text), 2)
                vr.HWPars.RXMatchedFilter.PerformClick()
                vr.HWPars.sinxx2.PerformClick()
                Dim row = LeaveSaveAndLoad(main, "VictimV9")
                Assert.Equal("2.2", row("Frequency"))
                Assert.Equal("13", row("TXPower"))
                ' SymbolRate and the loop bandwidths are stored as 1000 times what the boxes show:
                ' 64 becomes "64000", 0.5 becomes "500", 20 becomes "20000".
                Assert.Equal("64000", row("SymbolRate"))
                Assert.Equal("QPSK", row("ModulationScheme"))
                Assert.Equal("500", row("BWCarrierLoop"))
                Assert.Equal("20000", row("BWDataLoop"))
                Assert.Equal("9", row("SquaringLoss"))
                Assert.Equal("290", row("NoiseTemp"))
                ' The sinxx2 choice is stored under the name "sinxoverxsquared".
                Assert.Equal("sinxoverxsquared", row("MatchedFilterType"))
                vt = main.VictimFormObject.VTMainFormObject : vr = main.VictimFormObject.VRMainFormObject
                Assert.Equal("QPSK", vt.ModulationPars.ModulationType.SelectedItem)
                Assert.Equal(64.0, FormatAndConstantModule.TextBoxToDouble(vt.TXPars.SymbolRate.Text))
                Assert.Equal(0.5, FormatAndConstantModule.TextBoxToDouble(vr.LoopPars.CarrierLoopBW.Text))
                ' The loop values typed by the user come back, not the ones the modulation scheme proposes.
                Assert.Equal(20.0, FormatAndConstantModule.TextBoxToDouble(vr.LoopPars.DataLoopBW.Text))
                Assert.Equal(9.0, FormatAndConstantModule.TextBoxToDouble(vr.LoopPars.SquaringLoss.Text))
                Assert.Equal(1.18, FormatAndConstantModule.TextBoxToDouble(vr.HWPars.GT.Text), 2)
                Assert.True(vr.HWPars.RXMatchedFilter.Checked)
                Assert.True(vr.HWPars.sinxx2.Checked)

                ' IFIC on: both sides switch, the receiver shows the IFIC bandwidth.
                vr.LoopPars.IficButton.PerformClick()
                ' One button on the receiver also sets the transmitter's flag; the transmitter's
                ' PC3 is left empty while the receiver shows RXIficPars in its own.
                Assert.True(vt.IficFlag)
                Assert.Same(vr.RXIficPars, vr.PC3.Controls(0))
                Assert.Equal(0, vt.PC3.Controls.Count)
                vr.RXIficPars.IFICBandwidth.Text = "250"
                ' The same setup name is saved again, now with IFIC on.
                row = LeaveSaveAndLoad(main, "VictimV9")
                Assert.Equal("True", row("RXIFIC"))
                ' With IFIC on, BWDataLoop holds the IFIC bandwidth instead of the loop's: 250
                ' becomes "250000".
                Assert.Equal("250000", row("BWDataLoop"))
                vt = main.VictimFormObject.VTMainFormObject : vr = main.VictimFormObject.VRMainFormObject
                Assert.True(vr.IficFlag)
                Assert.True(vt.IficFlag)
                Assert.Equal(250.0, FormatAndConstantModule.TextBoxToDouble(vr.RXIficPars.IFICBandwidth.Text))
                Assert.Same(vr.RXIficPars, vr.PC3.Controls(0))
                ' IFIC off again.
                vr.RXIficPars.StdButton.PerformClick()
                Assert.False(vt.IficFlag)
                Assert.Same(vr.LoopPars, vr.PC3.Controls(0))
                Assert.Same(vt.ModulationPars, vt.PC3.Controls(0))
            Finally
                main.Dispose()
            End Try
            Assert.Empty(Problems(answers))
        End Using
    End Sub

    <Fact>
    Public Sub AntennaPatternsUserDesignTableAndSpecialEnvelopeAreStoredAndLoaded()
        Dim uda = Path.Combine(Path.GetTempPath(), "VictimV10.csv"), saved = Path.Combine(Path.GetTempPath(), "VictimV10saved.csv")
        Dim table = {"POINTING = EARTH-CENTER", "ANGLE [deg]; GAIN [dBi]", "0.00,35.00", "10.00,20.00", "90.00,-5.00"}
        IO.File.WriteAllLines(uda, {"USER DESIGN ANTENNA FILE"}.Concat(table))
        ' Deleted first so the file read after saving can only come from this run.
        File.Delete(saved)
        ' Queued in dialog order: the load asks for the input table, the save for the output file.
        Using answers = Answer(uda, saved)
            Dim main = MainFormBehindLicence.Start()
            Try
                MainFormBehindLicence.Ctl(Of SimpleButton)(main, "VictimButton").PerformClick()
                Dim vt = main.VictimFormObject.VTMainFormObject.AntennaPars, vr = main.VictimFormObject.VRMainFormObject.AntennaPars
                ' Transmitter: a user-designed pattern loaded from a file, accepted, and saved again.
                vt.AntennaType.SelectedItem = "User-Design"
                ' Choosing User-Design opens the design form at once.
                Assert.True(vt.UDAformObj.Visible)
                vt.UDAformObj.LoadButton.PerformClick()
                vt.UDAformObj.AcceptData.PerformClick()
                Assert.False(vt.UDAformObj.Visible)
                ' 35 is the gain of the table's 0 deg row.
                Assert.Equal(35.0, FormatAndConstantModule.TextBoxToDouble(vt.MaxGain.Text))
                vt.UDAformObj.SaveButton.PerformClick()
                ' Everything after the header line must match the written table, so the save
                ' writes back the pointing line and the angle/gain rows as they were read.
                Assert.Equal(table, IO.File.ReadAllLines(saved).Skip(1))
                ' Receiver: the parabolic-special envelope, opened on the panel's 2 m, 60 %, 12 GHz dish.
                vr.Diameter.Text = "2" : vr.Efficiency.Text = "60" : vr.setFrequency(12)
                vr.AntennaType.SelectedItem = "Parabolic-special"
                Dim special = vr.SpecialFormObj
                ' Choosing Parabolic-special opens the envelope form on the panel's dish.
                Assert.True(special.Visible)
                ' 10 log10(109.814 * 0.6 * 2^2 * 12^2) = 45.79 dBi; the envelope's 32 - 25 log10(1) and 32 - 25 log10(48).
                Assert.Equal({45.79, 32.0, -10.03}, {special.MaxGainBox, special.GainFirst, special.GainBack}.Select(Function(b) FormatAndConstantModule.TextBoxToDouble(b.Text)))
                special.Diam.Text = "3"
                special.RollOffStart.Text = "2"
                special.GainConstant.Text = "30"
                ' OnLeave is raised by hand so the gain constant goes through the same handling as
                ' when the user leaves the box.
                MainFormBehindLicence.CallPrivate(special.GainConstant, "OnLeave", EventArgs.Empty)
                special.AcceptData.PerformClick()
                Dim gain = FormatAndConstantModule.TextBoxToDouble(special.MaxGainBox.Text)
                ' Accept copies the envelope's gain and the new 3 m diameter back to the antenna
                ' panel.
                Assert.Equal(gain, FormatAndConstantModule.TextBoxToDouble(vr.MaxGain.Text))
                Assert.Equal(3.0, FormatAndConstantModule.TextBoxToDouble(vr.Diameter.Text))
                Dim row = LeaveSaveAndLoad(main, "VictimV10")
                Assert.Equal("User-Design", row("TXAntennaPattern"))
                ' The table's angles and gains are stored as " ; "-joined two-decimal strings, and
                ' the file's EARTH-CENTER pointing as "Earth Centre".
                Assert.Equal("0.00 ; 10.00 ; 90.00", row("TXUserAngle"))
                Assert.Equal("35.00 ; 20.00 ; -5.00", row("TXUserGain"))
                Assert.Equal("Earth Centre", row("TXUDAPointing"))
                Assert.Equal("Parabolic-special", row("RXAntennaPattern"))
                Assert.Equal("2", row("RXRollOffStart"))
                Assert.Equal("30", row("RXGainConstant"))
                vt = main.VictimFormObject.VTMainFormObject.AntennaPars : vr = main.VictimFormObject.VRMainFormObject.AntennaPars
                Assert.Equal("User-Design", vt.AntennaType.SelectedItem)
                Assert.Equal(35.0, FormatAndConstantModule.TextBoxToDouble(vt.MaxGain.Text))
                Assert.Equal("Earth Centre", vt.UDAformObj.GetPointing())
                Assert.Equal("Parabolic-special", vr.AntennaType.SelectedItem)
                Assert.Equal(2.0, FormatAndConstantModule.TextBoxToDouble(vr.SpecialFormObj.RollOffStart.Text))
                Assert.Equal(gain, FormatAndConstantModule.TextBoxToDouble(vr.MaxGain.Text))
                ' Reopened after a change of frequency, the envelope takes it: 10 log10(109.814 * 0.6 * 4.5^2 * 6^2) = 46.82 dBi.
                vr.setFrequency(6)
                ' OpenUDA reopens the envelope form, which works its gain out again at the new
                ' frequency.
                vr.OpenUDA.PerformClick()
                Assert.Equal(46.82, FormatAndConstantModule.TextBoxToDouble(vr.SpecialFormObj.MaxGainBox.Text))

                ' A pattern with a side-lobe level chosen from a list and a pointing.
                vr.AntennaType.SelectedItem = "Parabolic-S.1528"
                ' Index 2 of the side-lobe list is "-25 dB", stored in the row as "-25".
                vr.LNCombo.SelectedIndex = 2
                vr.Z.Text = "0.5"
                ' After this click the stored RXPointing reads "Earth Centre" and the reloaded
                ' SteerableBtn is unchecked, as asserted below.
                vr.SteerableBtn.PerformClick()
                row = LeaveSaveAndLoad(main, "VictimV10")
                Assert.Equal("-25", row("RXLN"))
                Assert.Equal("Earth Centre", row("RXPointing"))
                vr = main.VictimFormObject.VRMainFormObject.AntennaPars
                Assert.Equal("-25 dB", vr.LNCombo.SelectedItem)
                Assert.Equal(0.5, FormatAndConstantModule.TextBoxToDouble(vr.Z.Text))
                Assert.False(vr.SteerableBtn.Checked)
            Finally
                main.Dispose()
            End Try
            Assert.Empty(Problems(answers))
        End Using
    End Sub

    ''' <summary>
    ''' The orbit element conversions behind the orbit panel, on a = 7378.1366 km, e = 0.1 worked by hand:
    ''' apogee/perigee heights a(1 +/- e) - Re, period 2 pi sqrt(a^3/mu), the anomalies through Kepler's equation
    ''' in each quadrant.
    ''' </summary>
    <Fact>
    Public Sub OrbitElementConversions()
        ' deg converts degrees to radians; the Earth radius these values imply, 6378.1366 km, is
        ' a(1 + e) less the apogee.
        Const a = 7378.1366, e = 0.1, deg = Math.PI / 180
        Assert.Equal(1737.81366, DynamicPropagationModule.ComputeApogee(a, e), 5)
        Assert.Equal(262.18634, DynamicPropagationModule.ComputePerigee(a, e), 5)
        ' ComputeRevolutionTime returns seconds, so the expected minutes are multiplied by 60.
        Assert.Equal(105.118648 * 60, DynamicPropagationModule.ComputeRevolutionTime(a), 2)
        ' (1737.81366 + 262.18634) / 2 + 6378.1366 = 1000 + 6378.1366 = 7378.1366.
        Assert.Equal(a, DynamicPropagationModule.ComputeSemiMajorAxis(1737.81366, 262.18634), 5)
        ' (6378.1366 + 1737.81366) / 7378.1366 - 1 = 8115.95026 / 7378.1366 - 1 = 0.1.
        Assert.Equal(e, DynamicPropagationModule.ComputeEccentricity(1737.81366, a), 9)
        ' ComputeMeanAnomaly takes the anomaly first and e second, the reverse of
        ' ComputeTrueAnomaly; a true anomaly of 90 deg gives an eccentric anomaly of 84.26 deg and
        ' a mean anomaly of 84.26 - 5.70 = 78.56 deg.
        Assert.Equal(78.55997, DynamicPropagationModule.ComputeMeanAnomaly(90 * deg, e) / deg, 4)
        Assert.Equal(101.3838, DynamicPropagationModule.ComputeTrueAnomaly(e, 90 * deg) / deg, 2)
        ' 270 deg maps to 360 - 101.3838 and -90 deg to -101.3838, so the result keeps the turn
        ' and sign of the mean anomaly given.
        Assert.Equal(258.6162, DynamicPropagationModule.ComputeTrueAnomaly(e, 270 * deg) / deg, 2)
        Assert.Equal(-101.3838, DynamicPropagationModule.ComputeTrueAnomaly(e, -90 * deg) / deg, 2)
    End Sub

    ''' <summary>
    ''' Sun-synchronous right ascension: the mean sun's right ascension at the epoch (280.4606 deg + 0.98564737
    ''' deg/day from J2000) plus 15 deg per hour of MLTAN away from noon, wrapped into [0, 360).
    ''' </summary>
    <Theory>
    <InlineData("2000-01-01 12:00:00", "18:00:00", 10.4606)>
    <InlineData("2021-03-15 06:30:00", "10:30:00", 330.5879)>
    Public Sub SunSynchronousRightAscension(epoch As String, mltan As String, expected As Double)
        ' Second case: 7743.7708 days from J2000 noon x 0.98564737 = 7632.6274, plus 280.4606 and
        ' 15 x (10.5 - 12) = -22.5 gives 7890.588, less 21 turns of 360 leaves 330.588.
        Dim raan = DynamicPropagationModule.GetSSORAAN(Date.Parse(epoch, Globalization.CultureInfo.InvariantCulture), Date.Parse(mltan, Globalization.CultureInfo.InvariantCulture))
        Assert.Equal(expected, raan, 2)
    End Sub

    ''' <summary>
    ''' The bounds check of the victim forms' fields: the leading number is compared (a unit after it is ignored), an
    ''' "=" includes its bound, an empty or non-numeric field fails; a failing field gets a red border.
    ''' </summary>
    <Theory>
    <InlineData("", ">", 0.0, Double.NaN, False)>
    <InlineData("0", ">", 0.0, Double.NaN, False)>
    <InlineData("0.00 dB", ">=", 0.0, Double.NaN, True)>
    <InlineData("90", "=<>=", 0.0, 90.0, True)>
    <InlineData("90", "=<>", 0.0, 90.0, False)>
    Public Sub FieldBoundsCheck(text As String, check As String, low As Double, high As Double, expected As Boolean)
        ' Rows: an empty box fails; 0 fails a strict > 0; "0.00 dB" passes >= 0 because only the
        ' leading number counts; 90 passes "=<>=" over 0 to 90 but fails "=<>", where no "="
        ' follows ">".
        Using box As New TextEdit
            box.Text = text
            ' NaN in the high column selects the overload with only a low bound.
            Dim ok = If(Double.IsNaN(high), FormatAndConstantModule.checkTextEditValue(box, check, low), FormatAndConstantModule.checkTextEditValue(box, check, low, high))
            Assert.Equal(expected, ok)
            ' Besides its result, the check colours the border: SlateGray when the value passes,
            ' Red when it fails.
            Assert.Equal(If(expected, Color.SlateGray, Color.Red), box.Properties.Appearance.BorderColor)
        End Using
    End Sub

    ''' <summary>
    ''' Detection of the external trajectory file format: a CCSDS OEM file (epoch and step from its records, EME2000
    ''' and UTC required) or a time, x, y, z file (four numbers a line, not all-zero position); anything else is refused
    ''' with a message naming the file.
    ''' </summary>
    <Theory>
    <InlineData("oem", True, True, 60.0, 3, "")>
    <InlineData("txyz", True, False, 10.0, 4, "")>
    <InlineData("txyz-short-line", False, False, 10.0, 3, "FORMAT NOT VALID")>
    <InlineData("txyz-zero", False, False, 10.0, 4, "FORMAT NOT VALID")>
    <InlineData("oem-frame", False, True, 0.0, 0, "REF_FRAME shall be EME2000")>
    <InlineData("missing", False, False, 0.0, 0, "HAS NOT BEEN FOUND")>
    Public Sub ExternalFileFormatDetection(kind As String, valid As Boolean, oem As Boolean, stepSeconds As Double, records As Integer, message As String)
        ' Each kind has a default path; the two valid kinds replace it with the path their writer
        ' returns.
        Dim file = Path.Combine(Path.GetTempPath(), "VictimExt-" & kind & ".txt")
        Select Case kind
            Case "oem" : file = WriteOEM("VictimExt-oem.txt")
            Case "txyz" : file = WriteTXYZ("VictimExt-txyz.txt")
            ' The third line carries only a time and x, so the four-numbers-a-line rule fails.
            Case "txyz-short-line" : IO.File.WriteAllLines(file, {"0 7000 0 0", "10 6999.6 75.5 0", "20 6998.4", "30 6996.3 226.4 0"})
            ' The second record has an all-zero position.
            Case "txyz-zero" : IO.File.WriteAllLines(file, {"0,7000,0,0", "10,0,0,0", "20,6998.4,150.9,0", "30,6996.3,226.4,0"})
            ' The same OEM content with the frame renamed; it is still recognised as OEM but
            ' refused for its frame.
            Case "oem-frame" : IO.File.WriteAllLines(file, IO.File.ReadAllLines(WriteOEM("VictimExt-oem.txt")).Select(Function(l) l.Replace("EME2000", "GCRF")))
            ' Deleting makes sure the path does not exist.
            Case "missing" : IO.File.Delete(file)
        End Select
        ' The outputs are filled through ByRef arguments; step, count and epoch are only compared
        ' when the file is valid.
        Dim epoch As Date, timeStep As Double, lines As Integer, isOEM As Boolean, errorText As String = ""
        Assert.Equal(valid, ExternalFileHandlerModule.CheckExternalFileFormat(file, epoch, timeStep, lines, isOEM, errorText))
        Assert.Equal(oem, isOEM)
        If valid Then
            Assert.Equal(stepSeconds, timeStep)
            Assert.Equal(records, lines)
            ' Only an OEM file carries a date, so the epoch is checked for that kind alone.
            If oem Then Assert.Equal(New Date(2021, 3, 15, 6, 0, 0), epoch)
        Else
            Assert.Contains(message, errorText)
            ' Every refusal names the file, checked by its file name alone.
            Assert.Contains(Path.GetFileName(file), errorText)
        End If
    End Sub

End Class
