Imports DXApplication5
Imports DevExpress.XtraEditors

''' <summary>
''' Legacy .SET import, Link Setup Manager, setup-file generator, SFCG workbook,
''' multi-run batch and the consistency check before a run.
''' </summary>
<ClosesItsWindows>
Public Class SetupFilesTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so each test gets its own folder
    ''' under the temp directory. The GUID in "N" form is 32 hex digits with no hyphens, so repeated
    ''' or parallel runs cannot meet in the same folder. Every helper below that takes a bare name
    ''' writes into it.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "SetupFilesTests", Guid.NewGuid().ToString("N"))

    Public Sub New()
        ' CreateDirectory also creates the shared "SetupFilesTests" parent when it is absent, and
        ' does nothing if the folder already exists.
        Directory.CreateDirectory(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The recursive flag also removes the subfolders the tests create, such as "out" from the
        ' generator and the per-setup output folders of the multi-run manager. It runs after each
        ' test's Using blocks have closed their windows.
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>A line of a legacy .SET file: the given columns, padded with zeros to 16.</summary>
    Private Shared Function SetLine(ParamArray fields As String()) As String
        ' Pads the given fields with "0" up to 16 comma-separated columns. For example,
        ' SetLine("a", "b") yields "a,b" followed by fourteen zeros, and SetLine() yields sixteen
        ' zeros. More than 16 fields would give Repeat a negative count, which it rejects. The
        ' longest call here passes twelve.
        Return String.Join(",", fields.Concat(Enumerable.Repeat("0", 16 - fields.Length)))
    End Function

    ''' <summary>
    ''' A legacy .SET file in the reader's layout (SETfileModule.ReadSETFile): 53 victim lines,
    ''' then 18 lines per interferer; lines not given are zeros. Keys are 1-based line numbers.
    ''' </summary>
    Private Function WriteSetFile(name As String, victim As Dictionary(Of Integer, String), ParamArray interferers As Dictionary(Of Integer, String)()) As String
        ' The file always has 53 victim lines and then 18 lines per interferer block, in the order
        ' the blocks are passed. Two interferers therefore give 53 + 36 = 89 lines. Keys outside
        ' 1..53 or 1..18 are never read, so they are dropped.
        Dim lines As New List(Of String)
        For n = 1 To 53
            lines.Add(If(victim.ContainsKey(n), victim(n), SetLine()))
        Next
        ' Each block is written in full, whether or not it sets any lines, so the reader's fixed
        ' offsets stay aligned for every interferer that follows.
        For Each block In interferers
            For n = 1 To 18
                lines.Add(If(block.ContainsKey(n), block(n), SetLine()))
            Next
        Next
        ' The local is named file, and VB names ignore case, so it hides the File class; the next
        ' line reaches the class through IO.File instead. Placing the file in Folder puts the .xml
        ' that the reader derives from it in the same folder.
        Dim file = Path.Combine(Folder, name)
        ' Lines are joined with CRLF and end with a trailing CRLF, so the last line is terminated
        ' like every other line.
        IO.File.WriteAllText(file, String.Join(vbCrLf, lines) & vbCrLf)
        Return file
    End Function

    ''' <summary>A satellite-to-earth-station victim with IFIC on, a mobile and a satellite interferer.</summary>
    Private Function LegacySetFile() As String
        ' String fields carry their own double quotes, written as doubled quotes inside the VB
        ' literals, while numeric fields are bare. The "Link Degradation = 1dB" field comes back
        ' as ProtectionCriterion "Link degradation", and the "-5" on key 24 comes back as RXLF
        ' "-5".
        Dim victim As New Dictionary(Of Integer, String) From {
            {3, SetLine("""Satellite""", """Earth Station""", """QPSK""", """SATV""", """ESV""")},
            {4, SetLine("""Omnidirectional""", """Parabolic-S.672 Modified""")},
            {7, SetLine("60", "48", "0", "-6.5", "10", "20", "3", "5")},
            {13, SetLine("2200000000", "2.5", "10", "1", "0.6", "10", "0", "1", "0", "0", "1")},
            {14, SetLine("200", "40", "10", "0.6", ".1", ".5", "1", "1", "0")},
            {15, SetLine("7000", "1.5E-04", "98", "10", "20", "30")},
            {16, SetLine("0", "0", "0", "0", "0", "0", "10", "45", "0.1", "5")},
            {20, SetLine("#2020-01-15#", "#1899-12-30 12:30:00#", "#2020-01-15#", "#1899-12-30 12:30:00#")},
            {24, SetLine("0", "0", "0", "-5", "0.5")},
            {34, SetLine("0", "0", "0", "0", "0", "0", "0", """ON""", """sinxoverx""", "-25")},
            {35, SetLine("""ON""")},
            {36, SetLine("""Link Degradation = 1dB""", """OFF""")},
            {37, SetLine("0", "-25", """""", """""", "0", "0", """ON""")},
            {41, SetLine("0", "0", "0.2", "100")}}
        ' A mobile interferer whose receiver is "Mobile Stations". Since it is the first block, it
        ' becomes ITIRLink row 0, and its receiver type is converted to "NONE (Mobile)".
        Dim mobile As New Dictionary(Of Integer, String) From {
            {1, SetLine("""MOB1""", """Mobile Stations""", "0", """ON""", "50", "0", """MOBRX""", """Mobile Stations""")},
            {2, SetLine("2200000000", "1", "0", """BPSK""", "1", "2")},
            {3, SetLine("""Omnidirectional""", "0", "0", "0", "-10")},
            {6, SetLine("-10", "10", "40", "50", "0", "90", "0.01", "0", "360")},
            {9, SetLine("0", "0", "0", "0", """OFF""", """ON""")}}
        ' A satellite interferer towards an earth station. As the second block it becomes ITIRLink
        ' row 1. Its "-3" on key 9 and its "-20" on key 15 come back as that row's TXLF and TXLN.
        Dim satellite As New Dictionary(Of Integer, String) From {
            {1, SetLine("""SATI""", """Satellite""", "0", """ON""", "0", "0", """ESI""", """Earth Station""")},
            {2, SetLine("2200000000", "1", "0", """QPSK""", "1", "2")},
            {3, SetLine("""Parabolic-S.672 Modified""", "1", "0.6", "30", "5")},
            {4, SetLine("26000", "0", "0", "0", "0", "0", "#2020-01-15#", "#1899-12-30 12:30:00#")},
            {5, SetLine("0", "0", "0", "0", "0", "0", "0", "0", "12", "44", "0", "5")},
            {9, SetLine("-3")},
            {10, SetLine("0", "0", "0", "0", "0", "-60", """ON""")},
            {15, SetLine("0", "0", "0", "-20")}}
        ' The capital-letter .SET extension is what the setup page's file dialog is answered with.
        ' The converted file must then be named legacy.xml.
        Return WriteSetFile("legacy.SET", victim, mobile, satellite)
    End Function

    ''' <summary>Loading a legacy .SET through the setup page converts it and writes an .xml beside it.</summary>
    <Fact>
    Public Sub LoadingALegacySetFileFillsTheSetupAndWritesItsXml()
        ' The file is written before the main window starts, so the load dialog can be answered
        ' with an existing path.
        Dim setFile = LegacySetFile()
        Using main = MainFormBehindLicence.Start()
            ' This answerer exists only around the Load click, so any dialog the conversion opens
            ' afterwards is not answered by it.
            Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.ChooseFile(dlg, setFile))
                MainFormBehindLicence.Ctl(Of SimpleButton)(main.HomeFormObject, "LoadButton").PerformClick()
            End Using
            ' The .xml takes the .SET file's name and folder. Once loaded, it also becomes the
            ' setup path of the main window.
            Dim xml = Path.Combine(Folder, "legacy.xml")
            Assert.Equal(xml, main.SetupFilePath)
            Dim saved As New DataSet
            saved.ReadXml(xml)
            ' The same checks run on the working copy, the clean copy and the file read back, so
            ' the conversion must reach all three.
            For Each ds In {main.DSworking, main.DSclean, saved}
                Dim gen = ds.Tables("GeneralInfo").Rows(0)
                Dim vic = ds.Tables("VTVRLink").Rows(0)
                Assert.Equal("2", gen("NumberOfInterferers").ToString())
                Assert.Equal("Link degradation", gen("ProtectionCriterion").ToString())
                Assert.Equal("15/01/2020", gen("EpochDate").ToString())
                Assert.Equal("SAT", vic("TXPlayerType").ToString())
                Assert.Equal("-5", vic("RXLF").ToString())
                Assert.Equal("-25", vic("RXLN").ToString())
                Dim itf = ds.Tables("ITIRLink")
                Assert.Equal("NONE (Mobile)", itf.Rows(0)("RXPlayerType").ToString())
                Assert.Equal("-3", itf.Rows(1)("TXLF").ToString())
                Assert.Equal("-20", itf.Rows(1)("TXLN").ToString())
            Next
            ' The setup folder's LastSetup.txt records the path of the converted file on its first
            ' line.
            Assert.Equal(xml, File.ReadAllLines(Path.Combine(FormatAndConstantModule.SetupFolder, "LastSetup.txt"))(0))
            ' The interferer page's count follows the two blocks of the file, not the page's
            ' previous state.
            Assert.Equal(2, main.InterfererFormObject.NumberOfInterferer)
        End Using
    End Sub

    ''' <summary>
    ''' .SET conversion rules: a passive-sensor victim (orbit and scan fields, User-Design curve
    ''' cut where the angle decreases, no C threshold gives PSK interferers -30 leakage), a
    ''' fixed-service interferer whose K maps to a distribution; an unreadable file leaves OKflag
    ''' False and writes nothing.
    ''' </summary>
    <Fact>
    Public Sub SetConversionOfAPassiveSensorVictimAndAnUnreadableFile()
        ' Keys 18 and 31 each hold five gains followed by five angles. That gives angles 0, 1, 2,
        ' 5, 10, 20, 30, 3, 40, 50. The drop from 30 to 3 ends the curve, so seven points remain,
        ' with gains 40, 39, 30, 20, 10, 5, 0. The 27 on key 14 comes back as BWDataLoop "27000".
        Dim victim As New Dictionary(Of Integer, String) From {
            {3, SetLine("""Passive Sensor""", """Passive Sensor""", """QPSK""", """PS1""", """PS1""")},
            {4, SetLine("""Omnidirectional""", """User-design""")},
            {6, SetLine("""Circular""")},
            {7, SetLine("10", "12", "0", "-3")},
            {13, SetLine("1400000000")},
            {14, SetLine("0", "40", "2", "0.6", "0", "27", "1")},
            {16, SetLine("7078", "0.001", "98", "10", "0", "0")},
            {17, SetLine("30", "20", "10")},
            {18, SetLine("40", "39", "30", "20", "10", "0", "1", "2", "5", "10")},
            {20, SetLine("#2021-06-01#", "#1899-12-30#")},
            {28, SetLine("0", "360")},
            {31, SetLine("5", "0", "-5", "-10", "-10", "20", "30", "3", "40", "50")},
            {37, SetLine("0", "0", """""", """""")}}
        ' The 0.35 on key 10 is the K value that maps to the "Linear" elevation distribution. The
        ' QPSK interferer with no C threshold on the victim gets leakage "-30". The symbol rate
        ' field of 1 comes back as "1000".
        Dim fixedService As New Dictionary(Of Integer, String) From {
            {1, SetLine("""FS1""", """Fixed Stations""", "0", """ON""", "20", "0", """X""", """Fixed Stations""")},
            {2, SetLine("1400000000", "1", "0", """QPSK""")},
            {10, SetLine("0.35")}}
        ' The lower-case .set extension still gives sensor.xml as the derived name.
        Dim file = WriteSetFile("sensor.set", victim, fixedService)

        Dim ds As New DataSet
        ' initDS builds the empty tables that ReadSETFile fills; the reader is called without the
        ' main window.
        DSMgmModule.initDS(ds)
        ' xml and ok are ByRef outputs of ReadSETFile. xml starts empty so that the failing call
        ' below can show the reader leaves it untouched.
        Dim xml As String = "", ok As Boolean
        SETfileModule.ReadSETFile(ds, file, xml, ok)
        Assert.True(ok)
        Assert.Equal(Path.Combine(Folder, "sensor.xml"), xml)
        Assert.True(IO.File.Exists(xml))
        Dim gen = ds.Tables("GeneralInfo").Rows(0)
        Dim vic = ds.Tables("VTVRLink").Rows(0)
        ' The eccentricity of 0.001 from key 16 comes back formatted to seven decimals as
        ' "0.0010000". The scan range on key 28 comes back as 0 and 360.
        Assert.Equal({"NONE (PS)", "PS", "CIRCULAR", "User-Design", "30"}, {vic("TXPlayerType"), vic("RXPlayerType"), vic("SensorMode"), vic("RXAntennaPattern"), vic("TiltAngle")})
        Assert.Equal({"0.5", "-3.00", "01/06/2021", "00:00:00"}, {gen("SimulationDuration").ToString(), gen("Io"), gen("EpochDate"), gen("EpochTime")})
        Assert.Equal({"27000", "0.0010000", "0", "360"}, {vic("BWDataLoop"), vic("RXEccentricity"), vic("ScanStartAngle"), vic("ScanStopAngle")})
        Assert.Equal("0;1;2;5;10;20;30", vic("RXUserAngle"))
        Assert.Equal("40;39;30;20;10;5;0", vic("RXUserGain"))
        Assert.Equal("Earth Centre", vic("RXUDAPointing"))
        Assert.Equal("1", gen("NumberOfInterferers"))
        Dim fs = ds.Tables("ITIRLink").Rows(0)
        Assert.Equal({"FS1", "FS", "NONE (FS)", "20", "Linear", "-30", "1000"}, {fs("TXPlayerID"), fs("TXPlayerType"), fs("RXPlayerType"), fs("NumberOfStations"), fs("ElevationDistribution"), fs("Leakage"), fs("SymbolRate")})

        ' This file is never written. The same DataSet is reused to show that a failed read
        ' reports ok False, leaves xml empty and creates no .xml.
        Dim missing = Path.Combine(Folder, "missing.SET")
        xml = ""
        SETfileModule.ReadSETFile(ds, missing, xml, ok)
        Assert.False(ok)
        Assert.Equal("", xml)
        Assert.False(IO.File.Exists(Path.Combine(Folder, "missing.xml")))
    End Sub

    ''' <summary>.SET conversion of an RS2017 passive sensor: the first interferer block gives its area and is then dropped.</summary>
    <Fact>
    Public Sub SetConversionOfAnRS2017SensorTakesItsAreaFromTheFirstBlock()
        Dim victim As New Dictionary(Of Integer, String) From {
            {3, SetLine("""Passive Sensor""", """Passive Sensor""", """QPSK""", """PS1""", """PS1""")},
            {20, SetLine("#2021-06-01#", "#1899-12-30#")},
            {36, SetLine("0", """ON""")}}
        Dim area As New Dictionary(Of Integer, String) From {
            {1, SetLine("""AREA""", """Fixed Stations""", "0", """ON""", "1", "0", """X""", """Fixed Stations""")},
            {6, SetLine("-10", "10", "40", "50")}}
        Dim fixedService As New Dictionary(Of Integer, String) From {
            {1, SetLine("""FS1""", """Fixed Stations""", "0", """ON""", "20", "0", """X""", """Fixed Stations""")}}
        Dim ds As New DataSet
        DSMgmModule.initDS(ds)
        Dim xml As String = "", ok As Boolean
        SETfileModule.ReadSETFile(ds, WriteSetFile("rs2017.set", victim, area, fixedService), xml, ok)
        Dim vic = ds.Tables("VTVRLink").Rows(0)
        Assert.Equal({"-10", "10", "40", "50"}, {vic("LongitudeLeft"), vic("LongitudeRight"), vic("LatitudeLower"), vic("LatitudeUpper")})
        Assert.Equal("1", ds.Tables("GeneralInfo").Rows(0)("NumberOfInterferers"))
        Assert.Equal("FS1", ds.Tables("ITIRLink").Rows(0)("TXPlayerID"))
    End Sub

    ''' <summary>Start with a zero time step on the setup page: the consistency pop-up lists it and no run starts.</summary>
    <Fact>
    Public Sub StartWithAnInconsistentSetupShowsTheConsistencyPopUpAndDoesNotRun()
        Using main = MainFormBehindLicence.Start()
            ' A zero time step is typed on the page itself, so the check runs on what the page
            ' holds when Start is pressed.
            main.HomeFormObject.TimeStep.Text = "0"
            ' Every dialog is answered with OK. The count below shows that exactly one pop-up
            ' appears before Start returns.
            Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK"))
                MainFormBehindLicence.Ctl(Of SimpleButton)(main.HomeFormObject, "StartButton").PerformClick()
                Assert.Equal(1, answers.Seen.Count)
                ' The default setup is named NewFile.xml, the file the main window writes for a
                ' new setup.
                Assert.Contains("unconsistencies found on NewFile.xml", answers.Seen(0))
                Assert.Contains("SimulationStep = 0.00 s", answers.Seen(0))
            End Using
            ' No simulation object is created when the check fails, and the setup page stays
            ' shown.
            Assert.Null(main.SimulationObj)
            Assert.True(main.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Runs a user's steps in a modal window of the program once its answer returns, so that the
    ''' dialogs the steps open are answered in turn.
    ''' </summary>
    Private Shared Sub Script(dialog As Form, steps As Action)
        ' BeginInvoke queues the steps on the thread that owns the window's handle and returns at
        ' once. The steps run when that thread next pumps messages, which is inside the modal loop
        ' of the window just shown. The answering callback can therefore return first, and any
        ' dialog the steps open is met by the same answerer. The window must already have a
        ' handle, which a shown window has.
        dialog.BeginInvoke(steps)
    End Sub

    ''' <summary>
    ''' The Link Setup Manager opened from the setup page: a satellite receiver and an earth
    ''' station transmitter in IFIC mode with a time frame set, saved as a LinkSetup XML and loaded back;
    ''' the forms in its panels take input while it is modal.
    ''' </summary>
    <Fact>
    Public Sub LinkSetupManagerSavesALinkSetupAndLoadsItBack()
        ' The manager is opened twice from the same home page object, so its state after the first
        ' session carries into the second.
        Dim linkFile = Path.Combine(Folder, "link.xml")
        Using main = MainFormBehindLicence.Start()
            ' The manager is a single object held by the home page. The answerer recognises it by
            ' reference when it is shown modally.
            Dim form = main.HomeFormObject.LinkSetupMgmObj
            Using answers As New DialogAnswerer(
                Sub(dlg)
                    ' Three windows are told apart here: the manager itself, its time frame window
                    ' and its pop-ups. Any other window is taken to be a file dialog and is given
                    ' linkFile.
                    If dlg Is form Then
                        Script(form,
                            Sub()
                                ' Receiver index 0 and transmitter index 1 give the SAT receiver
                                ' and ES transmitter that the saved file records as RXPlayerType
                                ' and TXPlayerType.
                                form.ReceiverTypeCombo.SelectedIndex = 0
                                form.TransmitterTypeCombo.SelectedIndex = 1
                                form.DynSat_RX.ID.Text = "SATRX"
                                form.DynES_TX.ID.Text = "ESTX"
                                ' Typed and pressed as a user does: keys go to the focused field, which takes the focus
                                ' only when enabled, and the button clicks only when enabled. SendKeys sends to the
                                ' active window and under Xvfb none is, so its keys are handed to the manager's window.
                                form.TXPars.Frequency.Focus()
                                ' SelectAll makes the typed text replace the field's current value
                                ' instead of being added to it.
                                form.TXPars.Frequency.SelectAll()
                                Dim flags = Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic
                                ' The private Parse method fills SendKeys' private key queue with
                                ' the events for "2.2". The queue is read from its "keys" field on
                                ' the next line.
                                GetType(SendKeys).GetMethod("Parse", flags).Invoke(Nothing, {"2.2"})
                                Dim keys = GetType(SendKeys).GetField("keys", flags).GetValue(Nothing)
                                ' The queued events are handed to the manager's window by its
                                ' handle through the private SendInput method of Mono's XplatUI.
                                GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("SendInput", flags).Invoke(Nothing, {form.Handle, keys})
                                ' DoEvents processes the key messages now, so Frequency holds 2.2
                                ' before the IFIC, time frame and save buttons are pressed.
                                Application.DoEvents()
                                form.LoopPars.IficButton.PerformClick()
                                ' This opens the time frame window modally. The answerer sets 0.5
                                ' day and 30 s in it and presses OK, and those are the values the
                                ' file must keep.
                                form.TimeFrameBtn.PerformClick()
                                form.SaveButton.PerformClick()
                                ' The ID and the time step are changed after saving, so the load
                                ' below must restore "SATRX" and 30 from the file.
                                form.DynSat_RX.ID.Text = "changed"
                                form.TimeFrameCriteriaObj.TimeStep.Text = "60"
                                form.LoadButton.PerformClick()
                                ' Closing ends the manager's modal loop. Only then does the
                                ' LinkMgmBtn click on the home page return and the assertions run.
                                form.CloseButton.PerformClick()
                            End Sub)
                    ElseIf dlg Is form.TimeFrameCriteriaObj Then
                        form.TimeFrameCriteriaObj.SimDuration.Text = "0.5"
                        form.TimeFrameCriteriaObj.TimeStep.Text = "30"
                        DialogAnswerer.Press(dlg, "OK")
                    ElseIf TypeOf dlg Is MsgPopUp Then
                        DialogAnswerer.Press(dlg, "OK")
                    Else
                        DialogAnswerer.ChooseFile(dlg, linkFile)
                    End If
                End Sub)
                MainFormBehindLicence.Ctl(Of SimpleButton)(main.HomeFormObject, "LinkMgmBtn").PerformClick()
                ' The time frame reminder is one of the pop-ups the answerer confirmed during the
                ' session.
                Assert.Contains(answers.Seen, Function(s) s.Contains("PLEASE REMEMBER TO PROPERLY SET TIME FRAME AND CRITERIA"))
            End Using
            Dim saved As New DataSet
            saved.ReadXml(linkFile)
            Assert.Equal("LinkSetup", saved.DataSetName)
            Dim link = saved.Tables("Link").Rows(0)
            Assert.Equal({"ES", "SAT", "ESTX", "SATRX", "2.2", "True"}, {link("TXPlayerType"), link("RXPlayerType"), link("TXPlayerID"), link("RXPlayerID"), link("Frequency"), link("TXIFIC")})
            Dim info = saved.Tables("GeneralInfo").Rows(0)
            Assert.Equal({"True", "0.5", "30"}, {info("CompleteLink"), info("SimulationDuration"), info("SimulationStep")})
            ' The file holds 30 rather than 60 and "SATRX" rather than "changed", which shows the
            ' load replaced the edits made after saving.
            Assert.Equal("SATRX", form.DynSat_RX.ID.Text)
            Assert.Equal(30.0, TextBoxToDouble(form.TimeFrameCriteriaObj.TimeStep.Text))
            ' The setup file box shows the chosen file's name without folder or extension.
            Assert.Equal("link", form.SetupFile.Text)
            Assert.True(main.Visible)
            ' Opened again: the earth-station receiver's form, moved out of its panel above, takes the focus once back.
            Dim focused = False
            Using answers As New DialogAnswerer(
                Sub(dlg)
                    Script(form,
                        Sub()
                            ' Index 1 selects the earth-station receiver. Its form is placed back
                            ' in the receiver panel before the focus is tried.
                            form.ReceiverTypeCombo.SelectedIndex = 1
                            ' Focus returns True only if the control took the focus. The result is
                            ' stored in a captured local and checked after the modal loop has
                            ' ended.
                            focused = form.DynES_RX.ID.Focus()
                            form.CloseButton.PerformClick()
                        End Sub)
                End Sub)
                MainFormBehindLicence.Ctl(Of SimpleButton)(main.HomeFormObject, "LinkMgmBtn").PerformClick()
            End Using
            Assert.True(focused)
        End Using
    End Sub

    ''' <summary>
    ''' Rules: an interferer-only IFIC link keeps no receiver and no time frame, and its power
    ''' density, bandwidth and power come back on loading.
    ''' </summary>
    <Fact>
    Public Sub AnInterfererOnlyIficLinkSetupRoundTrips()
        Dim linkFile = Path.Combine(Folder, "ific.xml")
        Using form As New LinkSetupMgmForm()
            form.Show()
            ' Interferer-only mode empties the receiver panel. Together with IFIC, it puts the
            ' IFIC parameters form as the only control of the transmitter panel.
            form.InterfererOnlyBtn.PerformClick()
            form.ModulationPars.IficButton.PerformClick()
            ' The symbol rate of 100 is stored as TXIFICBandwidth 100000.
            form.TXPars.SymbolRate.Text = "100"
            form.TXIficPars.TXIFICPowerDensity.Text = "-70"
            Assert.Equal(0, form.PC2_RX.Controls.Count)
            Assert.Same(form.TXIficPars, form.PC3_TX.Controls(0))
            ' The power follows from density and bandwidth: -70 + 10·log10(100000) = -70 + 50 =
            ' -20.
            Assert.Equal(-20.0, TextBoxToDouble(form.TXPars.TXPower.Text), 3)
            ' Stores directly through the module, with no save dialog, to the given path.
            LinkSetupMgmModule.StoreLinkSetup(form, linkFile)
        End Using
        Dim saved As New DataSet
        saved.ReadXml(linkFile)
        ' No receiver and no time frame are written: CompleteLink is "False", and there is neither
        ' a SimulationStep column nor an RXAntennaPattern column.
        Assert.Equal("False", saved.Tables("GeneralInfo").Rows(0)("CompleteLink"))
        Assert.False(saved.Tables("GeneralInfo").Columns.Contains("SimulationStep"))
        Dim link = saved.Tables("Link").Rows(0)
        Assert.Equal({"True", "100000", "-70"}, {link("TXIFIC"), link("TXIFICBandwidth"), TextBoxToDouble(link("IFICPowerDensity").ToString()).ToString()})
        Assert.False(saved.Tables("Link").Columns.Contains("RXAntennaPattern"))
        ' A fresh form is used, so everything asserted below comes from the file alone.
        Using form As New LinkSetupMgmForm()
            form.Show()
            LinkSetupMgmModule.LoadLinkSetup(form, linkFile)
            Assert.False(form.CompleteLink)
            Assert.True(form.TXRXIFIC)
            ' On loading an interferer-only link, the time frame button stays disabled and the
            ' receiver panel stays empty.
            Assert.False(form.TimeFrameBtn.Enabled)
            Assert.Equal(0, form.PC2_RX.Controls.Count)
            Assert.Equal(-70.0, TextBoxToDouble(form.TXIficPars.TXIFICPowerDensity.Text), 3)
            Assert.Equal(100.0, TextBoxToDouble(form.TXPars.SymbolRate.Text), 3)
            ' The power is derived again on loading: -70 + 50 gives -20, from the stored density
            ' and the 100 bandwidth.
            Assert.Equal(-20.0, TextBoxToDouble(form.TXPars.TXPower.Text), 3)
        End Using
    End Sub

    ''' <summary>
    ''' Rules: a full IFIC link takes its protection criterion from the time frame and criteria
    ''' window (link degradation of 2 dB gives No/Io 2.33 dB) and keeps it through save and load.
    ''' </summary>
    <Fact>
    Public Sub AFullIficLinkKeepsTheProtectionCriterionSetInTheCriteriaWindow()
        Dim linkFile = Path.Combine(Folder, "ificfull.xml")
        Using form As New LinkSetupMgmForm()
            form.Show()
            ' IFIC is switched on before the time frame window opens, so that window offers the
            ' IFIC protection button.
            form.ModulationPars.IficButton.PerformClick()
            Using answers As New DialogAnswerer(
                Sub(dlg)
                    ' The time frame window gets a script. Its protection button opens a further
                    ' dialog, handled by the Else branch, before OK closes the time frame window.
                    If dlg Is form.TimeFrameCriteriaObj Then
                        Script(dlg, Sub()
                                        form.TimeFrameCriteriaObj.IFICProtBtn.PerformClick()
                                        DialogAnswerer.Press(dlg, "OK")
                                    End Sub)
                    Else
                        ' Any window other than the time frame window is taken to be the IFIC
                        ' protection dialog.
                        Dim criteria = form.TimeFrameCriteriaObj.IFICProtectionObj
                        criteria.LinkDegradationBtn.Checked = True
                        ' A 2 dB link degradation means (No + Io)/No = 10^0.2 = 1.585. So Io/No =
                        ' 0.585, which is -2.33 dB, and the window shows No/Io as +2.33 dB.
                        criteria.LinkDeg.Text = "2"
                        DialogAnswerer.Press(dlg, "OK")
                    End If
                End Sub)
                form.TimeFrameBtn.PerformClick()
            End Using
            ' The value comes back through the time frame window after its OK, not from the
            ' protection dialog directly.
            Assert.Equal(2.33, TextBoxToDouble(form.TimeFrameCriteriaObj.NoIo.Text), 2)
            LinkSetupMgmModule.StoreLinkSetup(form, linkFile)
        End Using
        Dim saved As New DataSet
        saved.ReadXml(linkFile)
        Dim info = saved.Tables("GeneralInfo").Rows(0)
        Assert.Equal({"Link degradation", "2", "2.33"}, {info("ProtectionCriterion"), TextBoxToDouble(info("IFICLinkDeg").ToString()).ToString(), TextBoxToDouble(info("NoverI").ToString()).ToString()})
        ' The link-degradation criterion stores no CoverI column.
        Assert.False(saved.Tables("GeneralInfo").Columns.Contains("CoverI"))
        Using form As New LinkSetupMgmForm()
            form.Show()
            LinkSetupMgmModule.LoadLinkSetup(form, linkFile)
            Assert.True(form.TXRXIFIC)
            Assert.True(form.TimeFrameCriteriaObj.IFICProtectionObj.LinkDegradationBtn.Checked)
            ' On loading, the radio button of the criterion and the derived No/Io are both
            ' restored from the file.
            Assert.Equal(2.33, TextBoxToDouble(form.TimeFrameCriteriaObj.NoIo.Text), 2)
        End Using
    End Sub

    ''' <summary>Rules: the receiver's loop bandwidths and squaring loss set by hand come back on loading, not the ones the modulation and symbol rate suggest.</summary>
    <Fact>
    Public Sub LinkSetupKeepsTheLoopSettingsSetByHand()
        Dim linkFile = Path.Combine(Folder, "loops.xml")
        Using form As New LinkSetupMgmForm()
            form.Show()
            ' QPSK at a symbol rate of 20 would suggest its own loop values. Typing 5, 2 and 3
            ' afterwards makes them hand-set values that the file must keep.
            form.ModulationPars.ModulationType.SelectedItem = "QPSK"
            form.TXPars.SymbolRate.Text = "20"
            form.LoopPars.DataLoopBW.Text = "5"
            form.LoopPars.CarrierLoopBW.Text = "2"
            form.LoopPars.SquaringLoss.Text = "3"
            LinkSetupMgmModule.StoreLinkSetup(form, linkFile)
        End Using
        Using form As New LinkSetupMgmForm()
            form.Show()
            LinkSetupMgmModule.LoadLinkSetup(form, linkFile)
            Assert.Equal("QPSK", form.ModulationPars.ModulationType.SelectedItem)
            ' The symbol rate and the three loop values come back exactly as typed.
            Assert.Equal({20.0, 5.0, 2.0, 3.0}, {TextBoxToDouble(form.TXPars.SymbolRate.Text), TextBoxToDouble(form.LoopPars.DataLoopBW.Text), TextBoxToDouble(form.LoopPars.CarrierLoopBW.Text), TextBoxToDouble(form.LoopPars.SquaringLoss.Text)})
        End Using
    End Sub

    ''' <summary>Rules: a satellite transmitter's minimum range towards an earth-station receiver comes back on loading.</summary>
    <Fact>
    Public Sub LinkSetupKeepsTheTransmitterMinimumRange()
        Dim linkFile = Path.Combine(Folder, "range.xml")
        Using form As New LinkSetupMgmForm()
            form.Show()
            ' Receiver index 1 is the earth station and transmitter index 0 is the satellite. This
            ' is the pairing whose minimum-range box is used.
            form.ReceiverTypeCombo.SelectedIndex = 1
            form.TransmitterTypeCombo.SelectedIndex = 0
            form.DynSat_TX.MinimumRange.Text = "500"
            LinkSetupMgmModule.StoreLinkSetup(form, linkFile)
        End Using
        Using form As New LinkSetupMgmForm()
            form.Show()
            LinkSetupMgmModule.LoadLinkSetup(form, linkFile)
            Assert.Equal(500.0, TextBoxToDouble(form.DynSat_TX.MinimumRange.Text))
        End Using
    End Sub

    ''' <summary>Rules: external spacecraft on both ends keep their identifiers and trajectory files through save and load.</summary>
    <Fact>
    Public Sub ExternalSpacecraftLinkKeepsItsIdentifiersThroughSaveAndLoad()
        Dim linkFile = Path.Combine(Folder, "ext.xml")
        For Each track In {"rx.OUT", "tx.OUT"}
            ' Each trajectory file has eleven lines of "time x y z", at 0, 60, ..., 600 s, with
            ' the first coordinate going from 7000 to 7010.
            File.WriteAllLines(Path.Combine(Folder, track), Enumerable.Range(0, 11).Select(Function(i) $"{i * 60} {7000 + i} 0 0"))
        Next
        ' Pop-ups are answered with OK in case any appear. The load below asserts that none does.
        Using form As New LinkSetupMgmForm(), answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK"))
            form.Show()
            ' Index 2 on both combos selects the external trajectory type for the receiver and for
            ' the transmitter.
            form.ReceiverTypeCombo.SelectedIndex = 2
            form.TransmitterTypeCombo.SelectedIndex = 2
            form.DynExt_RX.ID.Text = "Sentinel-1"
            form.DynExt_RX.StrFileName = Path.Combine(Folder, "rx.OUT")
            form.DynExt_TX.ID.Text = "Data relay"
            form.DynExt_TX.StrFileName = Path.Combine(Folder, "tx.OUT")
            LinkSetupMgmModule.StoreLinkSetup(form, linkFile)
        End Using
        Using form As New LinkSetupMgmForm(), answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK"))
            form.Show()
            LinkSetupMgmModule.LoadLinkSetup(form, linkFile)
            Assert.Equal({"EXT", "EXT"}, {form.RXPlayerType, form.TXPlayerType})
            Assert.Equal({"Sentinel-1", "Data relay"}, {form.DynExt_RX.ID.Text, form.DynExt_TX.ID.Text})
            Assert.Equal({Path.Combine(Folder, "rx.OUT"), Path.Combine(Folder, "tx.OUT")}, {form.DynExt_RX.StrFileName, form.DynExt_TX.StrFileName})
            ' Loading two existing trajectory files raises no pop-up at all.
            Assert.Empty(answers.Seen)
        End Using
    End Sub

    ''' <summary>
    ''' Imports: the victim (with its own loop settings), and the interferer picked in the list,
    ''' from a setup file; a setup file is refused as a link setup.
    ''' </summary>
    <Fact>
    Public Sub LinkSetupManagerImportsTheVictimAndAChosenInterfererFromASetupFile()
        ' The setup is built from the default new setup, with a 20 s step, QPSK and hand-set data
        ' loop and squaring loss on the victim.
        Dim ds = NewSetup()
        ds.Tables("GeneralInfo").Rows(0)("SimulationStep") = "20"
        ds.Tables("VTVRLink").Rows(0)("ModulationScheme") = "QPSK"
        ds.Tables("VTVRLink").Rows(0)("BWDataLoop") = "4000"
        ds.Tables("VTVRLink").Rows(0)("SquaringLoss") = "2"
        ' The second interferer row starts as a copy of the first row's values. It is then changed
        ' into a GSO at 13°E with its own ID.
        Dim second = ds.Tables("ITIRLink").Rows.Add(ds.Tables("ITIRLink").Rows(0).ItemArray)
        second("TXPlayerType") = "GSO"
        second("TXPlayerID") = "GSO2"
        second("TXLongitude") = "13"
        ' The interferer count is raised to 2 so that it matches the two rows.
        ds.Tables("GeneralInfo").Rows(0)("NumberOfInterferers") = "2"
        Dim setup = SaveSetup(ds, "two.xml")
        Using form As New LinkSetupMgmForm()
            form.Show()
            Using answers As New DialogAnswerer(
                Sub(dlg)
                    ' The list offers both interferers. Index 1 picks GSO2, which the transmitter
                    ' assertions below confirm.
                    If TypeOf dlg Is InterfererListForm Then
                        Dim list = CType(dlg, InterfererListForm)
                        Assert.Equal(2, list.InterfererCombo.Properties.Items.Count)
                        list.InterfererCombo.SelectedIndex = 1
                        Assert.Equal("GSO2", list.InterfererCombo.SelectedItem)
                        DialogAnswerer.Press(dlg, "OK")
                    ElseIf TypeOf dlg Is MsgPopUp Then
                        DialogAnswerer.Press(dlg, "OK")
                    Else
                        ' Every file dialog is given the same setup file: for the victim import,
                        ' for the interferer import and for Load.
                        DialogAnswerer.ChooseFile(dlg, setup)
                    End If
                End Sub)
                ' Interferer-only mode is set first. Importing a victim then turns the link
                ' complete again.
                form.InterfererOnlyBtn.PerformClick()
                form.LoadSetfileVictim.PerformClick()
                Assert.True(form.CompleteLink)
                Assert.Equal({"ES", "SAT"}, {form.RXPlayerType, form.TXPlayerType})
                Assert.Equal(20.0, TextBoxToDouble(form.TimeFrameCriteriaObj.TimeStep.Text))
                ' The victim's BWDataLoop of 4000 shows as 4 in the loop box, next to the squaring
                ' loss of 2.
                Assert.Equal({4.0, 2.0}, {TextBoxToDouble(form.LoopPars.DataLoopBW.Text), TextBoxToDouble(form.LoopPars.SquaringLoss.Text)})
                form.LoadSetfileInterferer.PerformClick()
                Assert.Equal({"ES", "GSO"}, {form.RXPlayerType, form.TXPlayerType})
                Assert.Equal("GSO2", form.DynGSO_TX.ID.Text)
                Assert.Equal(13.0, TextBoxToDouble(form.DynGSO_TX.GSOLongitude.Text))
                ' Load is given the setup file as well. It is refused because it is not a link
                ' setup file.
                form.LoadButton.PerformClick()
                Assert.Contains("LINK SETUP FILE NOT VALID", answers.Seen.Last())
            End Using
        End Using
    End Sub

    ''' <summary>The folder browser that shows this window of mono's, if it is one.</summary>
    Private Shared Function FolderBrowser(dialog As Form) As FolderBrowserDialog
        ' Reads the private instance field "owner" of the given window. Window types without that
        ' field give Nothing, and TryCast gives Nothing when the owner is not a
        ' FolderBrowserDialog. Callers therefore use IsNot Nothing to recognise the folder
        ' browser.
        Dim owner = dialog.GetType().GetField("owner", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Return If(owner Is Nothing, Nothing, TryCast(owner.GetValue(dialog), FolderBrowserDialog))
    End Function

    ''' <summary>Chooses a folder in mono's folder browser and confirms it.</summary>
    Private Shared Sub ChooseFolder(dialog As Form, folderPath As String)
        ' The path is set on the owning dialog component before OK, so the chosen folder is read
        ' from it when the window closes. The dialog must be one FolderBrowser recognises, or this
        ' line has no object to set.
        FolderBrowser(dialog).SelectedPath = folderPath
        DialogAnswerer.Press(dialog, "OK")
    End Sub

    ''' <summary>A link setup file saved by the Link Setup Manager: a full link or an interferer only.</summary>
    Private Function SaveLinkSetup(name As String, completeLink As Boolean, txID As String, rxID As String, Optional settings As Action(Of LinkSetupMgmForm) = Nothing) As String
        ' The transmitter ID goes into the satellite transmitter form and the receiver ID into the
        ' earth-station receiver form. The generated files later show these IDs as TXPlayerID and
        ' RXPlayerID.
        Dim file = Path.Combine(Folder, name)
        Using form As New LinkSetupMgmForm()
            form.Show()
            ' Interferer-only mode is set before the IDs and any settings, so the stored file is
            ' marked as an incomplete link.
            If Not completeLink Then form.InterfererOnlyBtn.PerformClick()
            form.DynSat_TX.ID.Text = txID
            form.DynES_RX.ID.Text = rxID
            ' The optional callback can change the form, for example the matched filter, before it
            ' is stored.
            settings?.Invoke(form)
            LinkSetupMgmModule.StoreLinkSetup(form, file)
        End Using
        Return file
    End Function

    ''' <summary>
    ''' The setup-file generator opened from the setup page, one victim link and two
    ''' interferer files (a link and a setup), not merged: one I_itf-V_vic.xml per interferer and
    ''' the logfile.
    ''' </summary>
    <Fact>
    Public Sub SetupFileGeneratorWritesOneSetupPerInterfererAndALogfile()
        ' The queue is in the order the file dialogs open: the victim link, then the interferer
        ' link, then the setup file.
        Dim files As New Queue(Of String)({SaveLinkSetup("vic.xml", True, "SATV", "ESV"),
                                           SaveLinkSetup("itf1.xml", False, "SATI", "ESI"),
                                           SaveSetup(NewSetup(), "itf2.xml")})
        ' FullName gives the absolute path that the folder browser is answered with.
        Dim output = Directory.CreateDirectory(Path.Combine(Folder, "out")).FullName
        Using main = MainFormBehindLicence.Start()
            Dim form = main.HomeFormObject.SetupGeneratorObj
            Using answers As New DialogAnswerer(
                Sub(dlg)
                    If dlg Is form Then
                        Script(form,
                            Sub()
                                ' One victim and two interferers are added, and then the files are
                                ' generated. Cancel closes the generator, so the home page's
                                ' button click returns.
                                form.AddVictimButton.PerformClick()
                                form.AddInterfererButton.PerformClick()
                                form.AddInterfererButton.PerformClick()
                                form.GenerateSimulationFilesButton.PerformClick()
                                form.CancelBtn.PerformClick()
                            End Sub)
                    ElseIf TypeOf dlg Is TimeFrameForm OrElse TypeOf dlg Is MsgPopUp_SetFileGenerated Then
                        DialogAnswerer.Press(dlg, "OK")
                    ElseIf FolderBrowser(dlg) IsNot Nothing Then
                        ChooseFolder(dlg, output)
                    Else
                        DialogAnswerer.ChooseFile(dlg, files.Dequeue())
                    End If
                End Sub)
                ' SimpleButton1 on the home page is the button that opens the setup-file
                ' generator.
                MainFormBehindLicence.Ctl(Of SimpleButton)(main.HomeFormObject, "SimpleButton1").PerformClick()
                Assert.Contains(answers.Seen, Function(s) s.Contains("2 SETFILES GENERATED:"))
            End Using
            ' The output is one file per interferer, named I_interferer-V_victim, plus
            ' logfile.txt. The link file is named after its file name, itf1. The setup file's
            ' interferer is named from its row, as "Satellite-Earth Station", not after itf2.
            Assert.Equal({"logfile.txt", "I_itf1-V_vic.xml", "I_Satellite-Earth Station-V_vic.xml"}.OrderBy(Function(f) f),
                         Directory.GetFiles(output).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
            Dim generated As New DataSet
            generated.ReadXml(Path.Combine(output, "I_itf1-V_vic.xml"))
            ' isSetFile accepts the generated file as a setup, not as a link setup.
            Assert.True(LinkSetupMgmModule.isSetFile(Path.Combine(output, "I_itf1-V_vic.xml")))
            Assert.Equal({"SATV", "ESV"}, {generated.Tables("VTVRLink").Rows(0)("TXPlayerID"), generated.Tables("VTVRLink").Rows(0)("RXPlayerID")})
            Assert.Equal("SATI", generated.Tables("ITIRLink").Rows(0)("TXPlayerID"))
            ' Without merging, each generated setup holds exactly one interferer.
            Assert.Equal("1", generated.Tables("GeneralInfo").Rows(0)("NumberOfInterferers"))
            Dim log = File.ReadAllText(Path.Combine(output, "logfile.txt"))
            ' The log names each input by its file name together with its kind, LINK or
            ' SIMULATION.
            Assert.Contains("vic      Type: LINK", log)
            Assert.Contains("itf2      Type: SIMULATION", log)
            Assert.Contains("2 OUTPUT FILES GENERATED:", log)
            Assert.Contains("I_Satellite-Earth Station-V_vic.xml", log)
        End Using
    End Sub

    ''' <summary>
    ''' Rules: an interferer-only link is refused as victim and a file given twice is refused;
    ''' a multi-interferer setup needs merging; merged, all interferers go into one file named after
    ''' the typed name (a dot in it kept), with the time frame set in the dialog and the victim link's
    ''' matched filter, and the logfile.
    ''' </summary>
    <Fact>
    Public Sub SetupFileGeneratorMergesInterferersIntoOneNamedFileWithTheTimeFrameSet()
        ' The setup's second interferer row copies the first, with its own ID and subset B. The
        ' merged file must keep both rows in order.
        Dim ds = NewSetup()
        Dim second = ds.Tables("ITIRLink").Rows.Add(ds.Tables("ITIRLink").Rows(0).ItemArray)
        second("TXPlayerID") = "SAT2"
        second("SubsetID") = "B"
        ds.Tables("GeneralInfo").Rows(0)("NumberOfInterferers") = "2"
        Dim interfererOnly = SaveLinkSetup("itf1.xml", False, "SATI", "ESI")
        Dim victim = SaveLinkSetup("vic.xml", True, "SATV", "ESV",
                                   Sub(link)
                                       link.HWPars.RXMatchedFilter.Checked = True
                                       link.HWPars.sinxx2.Checked = True
                                   End Sub)
        ' Five file dialogs are answered in turn. The interferer-only link is refused as victim,
        ' the victim link is accepted, and the same victim again is refused as a duplicate. The
        ' interferer-only link and the two-interferer setup are then accepted as interferers.
        Dim files As New Queue(Of String)({interfererOnly, victim, victim, interfererOnly, SaveSetup(ds, "two.xml")})
        Dim output = Directory.CreateDirectory(Path.Combine(Folder, "out")).FullName
        Using form As New SimulationFileGeneratorForm()
            form.Show()
            Using answers As New DialogAnswerer(
                Sub(dlg)
                    If TypeOf dlg Is TimeFrameForm Then
                        Dim timeFrame = CType(dlg, TimeFrameForm)
                        timeFrame.SimDuration.Text = "0.25"
                        timeFrame.TimeStep.Text = "30"
                        DialogAnswerer.Press(dlg, "OK")
                    ElseIf TypeOf dlg Is MsgPopUp OrElse TypeOf dlg Is MsgPopUp_SetFileGenerated Then
                        DialogAnswerer.Press(dlg, "OK")
                    ElseIf FolderBrowser(dlg) IsNot Nothing Then
                        ChooseFolder(dlg, output)
                    Else
                        DialogAnswerer.ChooseFile(dlg, files.Dequeue())
                    End If
                End Sub)
                form.AddVictimButton.PerformClick()
                Assert.Contains("ONLY INTERFERER LINK FILE CANNOT BE USED AS VICTIM", answers.Seen.Last())
                form.AddVictimButton.PerformClick()
                form.AddVictimButton.PerformClick()
                Assert.Contains("IT IS A DUPLICATE!", answers.Seen.Last())
                form.AddInterfererButton.PerformClick()
                form.AddInterfererButton.PerformClick()
                ' Of the three victim attempts, only the second left a row in the table.
                Assert.Equal(1, form.VictimFilesTable.Rows.Count)
                ' The two-interferer setup's row carries the placeholder "Type Interferer(s) Link
                ' Name" instead of a name of its own.
                Assert.Equal("Type Interferer(s) Link Name", form.InterfererFilesTable.Rows(1)("LinkName"))
                ' Generating before merging with a name is stopped, and the prompt "PLEASE SETS
                ' NAME ID" is shown.
                form.GenerateSimulationFilesButton.PerformClick()
                Assert.Contains("PLEASE SETS NAME ID", answers.Seen.Last())
                form.MultiInterfererButton.Checked = True
                ' The dot in "ALL.v2" stays in the output name, I_ALL.v2-V_vic.xml.
                form.InterferersName.Text = "ALL.v2"
                form.GenerateSimulationFilesButton.PerformClick()
                Assert.Contains("1 SETFILE GENERATED:", answers.Seen.Last())
            End Using
        End Using
        Dim file = Path.Combine(output, "I_ALL.v2-V_vic.xml")
        Dim generated As New DataSet
        generated.ReadXml(file)
        Dim gen = generated.Tables("GeneralInfo").Rows(0)
        ' 1 interferer from the link and 2 from the setup give 3. The duration and step come from
        ' the time frame dialog, not from the inputs.
        Assert.Equal({"3", "0.25", "30"}, {gen("NumberOfInterferers"), gen("SimulationDuration"), gen("SimulationStep")})
        ' The victim link's matched filter, with the squared sin(x)/x choice, is written as
        ' "sinxoverxsquared".
        Assert.Equal({"True", "sinxoverxsquared"}, {generated.Tables("VTVRLink").Rows(0)("RXMatchedFilter"), generated.Tables("VTVRLink").Rows(0)("MatchedFilterType")})
        ' The link's interferer comes first, followed by the setup's rows in their order.
        Assert.Equal({"SATI", "Satellite", "SAT2"}, generated.Tables("ITIRLink").Rows.Cast(Of DataRow)().Select(Function(r) r("TXPlayerID")))
        Assert.Equal("B", generated.Tables("ITIRLink").Rows(2)("SubsetID"))
        Dim log = IO.File.ReadAllLines(Path.Combine(output, "logfile.txt")).ToList()
        ' In the log, the file name sits two lines below the "1 OUTPUT FILE GENERATED:" header.
        Assert.Equal("I_ALL.v2-V_vic.xml", log(log.IndexOf("1 OUTPUT FILE GENERATED:") + 2))
    End Sub

    ''' <summary>
    ''' The generator reads the victim file again when it writes the setups: a victim file that has
    ''' lost its GeneralInfo table since it was listed shows the setfile loading warning.
    ''' </summary>
    <Fact>
    Public Sub SetupFileGeneratorWarnsWhenTheVictimFileHasNoGeneralInfo()
        Dim victim = SaveLinkSetup("vic.xml", True, "SATV", "ESV")
        Dim files As New Queue(Of String)({victim, SaveLinkSetup("itf1.xml", False, "SATI", "ESI")})
        Dim output = Directory.CreateDirectory(Path.Combine(Folder, "out")).FullName
        Using form As New SimulationFileGeneratorForm()
            form.Show()
            Using answers As New DialogAnswerer(
                Sub(dlg)
                    If TypeOf dlg Is TimeFrameForm OrElse TypeOf dlg Is MsgPopUp OrElse TypeOf dlg Is MsgPopUp_SetFileGenerated Then
                        DialogAnswerer.Press(dlg, "OK")
                    ElseIf FolderBrowser(dlg) IsNot Nothing Then
                        ChooseFolder(dlg, output)
                    Else
                        DialogAnswerer.ChooseFile(dlg, files.Dequeue())
                    End If
                End Sub)
                form.AddVictimButton.PerformClick()
                form.AddInterfererButton.PerformClick()
                ' The victim file is rewritten without its GeneralInfo table after it was listed.
                ' The generator reads it again only at Generate.
                Dim link As New DataSet
                link.ReadXml(victim)
                link.Tables.Remove("GeneralInfo")
                link.WriteXml(victim)
                form.GenerateSimulationFilesButton.PerformClick()
                ' The setup is still generated, and the loading warning is shown among the
                ' pop-ups.
                Assert.Contains("1 SETFILE GENERATED:", answers.Seen.Last())
                Assert.Contains(answers.Seen, Function(s) s.Contains("AN ERROR OCCURRED DURING SETFILE LOADING"))
            End Using
        End Using
    End Sub

    ''' <summary>Column order of the SFCG sheets, as SFCGModule's tables read them (transmitting spacecraft, receiving stations and networks).</summary>
    Private Const SpacecraftColumns = "MissionSpacecraft,Name,RFCarrierName,Agency,SufficientInfoForCoordination,SFCGMembersNotified,AvailableForPublicRelease,FileWithITU,ITUName,APIIFICNumber,AgencyAdmin,ReferenceBody,OrbitType,Apogee,Perigee,MeanAltitude,Eccentricity,Inclination,SunAngle,SunSync,OrbitLongitude,CenterFrequency,Bandwidth,FrequencyMin,FrequencyMax,AntennaGain,TXPower,SPD,SatUnderDevelopment,SatInOrbit,TotalSats,LaunchDate,Lifetime,AntennaType,Polarisation,Broadcast,EmissionDesignator,ModulationType,Subcarrier,Coding,DataRate,SymbolRate,OtherRFCarrierInfo,InfoSource,Comments,RFCarrierLastModifiedDate,PointOfContact,Email,PhoneNumber,Address,POCComments"
    ''' <summary>
    ''' These header lists set the column order of each sheet. WriteSFCGWorkbook puts each given
    ''' cell under the column found by its name in these lists.
    ''' </summary>
    Private Const GroundStationColumns = "MissionSpacecraft,RFCarrierName,Abbreviation,Name,Latitude,Longitude,AntennaGain,NoiseTemperature,EarthStationDesig,AgencyStationAdmin,InfoSource,Comments"
    Private Const SpaceNetworkColumns = "MissionSpacecraft,RFCarrierName,SpaceNetwork,ReferenceBody,OrbitLongitude,Inclination,NumSatellites,AntennaGain,LaunchDate,NoiseTemperature,Lifetime,OtherOrbitParameter,InfoSource,Comments"

    ''' <summary>
    ''' A small SFCG workbook: a Ka-band pair of non-GSO spacecraft transmitting to one ground
    ''' station, and a space network; cells given as "Column=value".
    ''' </summary>
    Private Function WriteSFCGWorkbook(name As String, ParamArray spacecraftChanges As String()) As String
        ' Changes are added after the defaults and written in order, so a later "Column=value"
        ' replaces the default cell. "TotalSats=1" replaces 2, and "CenterFrequency=" splits into
        ' the name and an empty string, which blanks the cell.
        Dim spacecraft = {"MissionSpacecraft=MS1", "RFCarrierName=KA1", "SufficientInfoForCoordination=True", "ReferenceBody=Earth", "OrbitType=NonGeo",
                          "Apogee=700", "Perigee=700", "MeanAltitude=700", "Eccentricity=0", "Inclination=98", "SunSync=False", "CenterFrequency=26000",
                          "Bandwidth=10", "FrequencyMin=25995", "FrequencyMax=26005", "AntennaGain=30", "TXPower=10", "TotalSats=2", "AntennaType=Parabolic"}.Concat(spacecraftChanges)
        Dim groundStation = {"MissionSpacecraft=MS1", "RFCarrierName=KA1", "Abbreviation=GS1", "Name=Ground 1", "Latitude=45", "Longitude=10", "AntennaGain=50", "NoiseTemperature=150"}
        Dim spaceNetwork = {"MissionSpacecraft=MS1", "RFCarrierName=KA1", "SpaceNetwork=SN1", "ReferenceBody=Earth", "OrbitLongitude=20", "Inclination=0", "AntennaGain=40", "NoiseTemperature=500"}
        Dim file = Path.Combine(Folder, name)
        Using book As New ClosedXML.Excel.XLWorkbook()
            ' Each tuple holds a sheet name, its header list and its cells. The sheet names are
            ' the three the SFCG reader is given in these workbooks.
            For Each sheet In {("Mission Spacecraft", SpacecraftColumns, spacecraft), ("Ground Station", GroundStationColumns, groundStation), ("Space Networks", SpaceNetworkColumns, spaceNetwork)}
                Dim ws = book.Worksheets.Add(sheet.Item1)
                Dim columns = sheet.Item2.Split(","c).ToList()
                For c = 0 To columns.Count - 1
                    ' Row 1 holds the headers and row 2 the only data row, so each sheet describes
                    ' exactly one spacecraft, one ground station or one network.
                    ws.Cell(1, c + 1).Value = columns(c)
                Next
                For Each cell In sheet.Item3
                    Dim nameValue = cell.Split("="c)
                    ' IndexOf gives the position in the header list, which is 0-based. Adding 1
                    ' makes it a 1-based worksheet column.
                    ws.Cell(2, columns.IndexOf(nameValue(0)) + 1).Value = nameValue(1)
                Next
            Next
            book.SaveAs(file)
        End Using
        Return file
    End Function

    ''' <summary>
    ''' An SFCG workbook added as the interferer of the generator (downlink); its Ka-band
    ''' spacecraft antenna is chosen in the SFCG antenna window; one setup per constellation member.
    ''' </summary>
    <Fact>
    Public Sub SFCGWorkbookFeedsTheGeneratorWithOneSetupPerSpacecraft()
        ' The queue is in dialog order: the workbook for the SFCG interferer, then the victim
        ' link.
        Dim files As New Queue(Of String)({WriteSFCGWorkbook("sfcg.xlsx"), SaveLinkSetup("vic.xml", True, "SATV", "ESV")})
        Dim output = Directory.CreateDirectory(Path.Combine(Folder, "out")).FullName
        Using form As New SimulationFileGeneratorForm()
            form.Show()
            Using answers As New DialogAnswerer(
                Sub(dlg)
                    ' The four-button question is answered as a downlink, so the spacecraft
                    ' transmits to the ground station.
                    If TypeOf dlg Is MsgPopUp4Btn Then
                        DialogAnswerer.Press(dlg, "DOWNLINK")
                    ElseIf TypeOf dlg Is SFCGAntennaSubForm Then
                        Dim antenna = CType(dlg, SFCGAntennaSubForm)
                        antenna.AntennaType.SelectedItem = "Parabolic-S.672 Modified"
                        ' The button's caption spans two lines, "ACCEPT" and "DATA", and is
                        ' matched with the CRLF between them.
                        DialogAnswerer.Press(dlg, "ACCEPT" & vbCrLf & "DATA")
                    ElseIf TypeOf dlg Is TimeFrameForm OrElse TypeOf dlg Is MsgPopUp_SetFileGenerated Then
                        DialogAnswerer.Press(dlg, "OK")
                    ElseIf FolderBrowser(dlg) IsNot Nothing Then
                        ChooseFolder(dlg, output)
                    Else
                        DialogAnswerer.ChooseFile(dlg, files.Dequeue())
                    End If
                End Sub)
                form.AddInterfererSFCGButton.PerformClick()
                ' The row takes its type "SFCG" and its name "sfcg" from the workbook's file name
                ' without extension. TotalSats=2 gives 2 links.
                Assert.Equal({"SFCG", "sfcg", "2"}, {form.InterfererFilesTable.Rows(0)("Type"), form.InterfererFilesTable.Rows(0)("Name"), form.InterfererFilesTable.Rows(0)("Number of links")})
                form.AddVictimButton.PerformClick()
                form.GenerateSimulationFilesButton.PerformClick()
                ' The antenna window is shown during Generate, not when the workbook is added.
                Assert.Contains(answers.Seen, Function(s) s.Contains("Select Satellite Antenna"))
                Assert.Contains("2 SETFILES GENERATED:", answers.Seen.Last())
            End Using
        End Using
        Dim generated As New DataSet
        ' This is the second constellation member, DL1_2, towards ground station GS1 as ES1. The
        ' first member has a file of its own.
        generated.ReadXml(Path.Combine(output, "I_SFCG-DL1_2-ES1-V_vic.xml"))
        Dim itf = generated.Tables("ITIRLink").Rows(0)
        ' The mean altitude of 700 km added to 6378.137 km gives the semi-major axis of 7078.137.
        ' The second of the two members sits at mean anomaly 180.0. The receiver takes latitude 45
        ' and longitude 10 from the ground-station sheet.
        Assert.Equal({"SAT", "DL1_2", "180.0", "7078.137", "ES", "ES1", "45", "10"}, {itf("TXPlayerType"), itf("TXPlayerID"), itf("TXMeanAnomaly"), itf("TXSemiMajorAxis"), itf("RXPlayerType"), itf("RXPlayerID"), itf("RXLatitude"), itf("RXLongitude")})
        ' 26000 MHz comes back as 26 and the 10 MHz bandwidth as 10000000.0 Hz. The IFIC density
        ' is 10 - 10·log10(1e7) = 10 - 70 = -60.0.
        Assert.Equal({"True", "26", "10000000.0", "-60.0", "10"}, {itf("TXIFIC"), itf("Frequency"), itf("TXIFICBandwidth"), itf("IFICPowerDensity"), itf("TXPower")})
        Assert.Equal("Parabolic-S.672 Modified", itf("TXAntennaPattern"))
        ' The maximum gain is the sheet's AntennaGain of 30, kept alongside the pattern chosen in
        ' the window.
        Assert.Equal(30.0, TextBoxToDouble(itf("TXGainMaxdB").ToString()), 1)
        Assert.Equal("SATV", generated.Tables("VTVRLink").Rows(0)("TXPlayerID"))
        Dim log = File.ReadAllText(Path.Combine(output, "logfile.txt"))
        Assert.Contains("SFCG LINK: MS1 - KA1 - GS1", log)
        ' The log records the chosen antenna as an assumption for that mission and carrier.
        Assert.Contains("WARNING - ASSUMPTION: MS1:KA1:ANTENNA=Parabolic-S.672 Modified", log)
    End Sub

    ''' <summary>
    ''' Rules: a workbook with a missing centre frequency is refused with its errors listed; an
    ''' SFCG victim (downlink) takes its criteria from the interference criteria window and its
    ''' earth-station receiver from the ground-station sheet.
    ''' </summary>
    <Fact>
    Public Sub SFCGVictimWorkbookTakesItsCriteriaFromTheCriteriaWindowAndABadWorkbookIsRefused()
        ' The queue holds a workbook with a blank centre frequency, a single-member workbook and
        ' the default setup as interferer, in the order the dialogs open.
        Dim files As New Queue(Of String)({WriteSFCGWorkbook("bad.xlsx", "CenterFrequency="), WriteSFCGWorkbook("sfcg.xlsx", "TotalSats=1"), SaveSetup(NewSetup(), "itf.xml")})
        Dim output = Directory.CreateDirectory(Path.Combine(Folder, "out")).FullName
        Using form As New SimulationFileGeneratorForm()
            form.Show()
            Using answers As New DialogAnswerer(
                Sub(dlg)
                    If TypeOf dlg Is MsgPopUp4Btn Then
                        DialogAnswerer.Press(dlg, "DOWNLINK")
                    ElseIf TypeOf dlg Is InterferenceCriteriaForm Then
                        ' Io of -170 is typed in the criteria window that the SFCG victim opens.
                        CType(dlg, InterferenceCriteriaForm).HomeIo.Text = "-170"
                        DialogAnswerer.Press(dlg, "OK")
                    ElseIf TypeOf dlg Is TimeFrameForm OrElse TypeOf dlg Is MsgPopUp_SetFileGenerated OrElse TypeOf dlg Is ConsistencyPopUp Then
                        DialogAnswerer.Press(dlg, "OK")
                    ElseIf FolderBrowser(dlg) IsNot Nothing Then
                        ChooseFolder(dlg, output)
                    Else
                        DialogAnswerer.ChooseFile(dlg, files.Dequeue())
                    End If
                End Sub)
                form.AddVictimSFCGButton.PerformClick()
                Assert.Contains("ERRORS in SFCG file", answers.Seen.Last())
                ' The blank frequency is listed as "Center Freq (MHz)=N/A" under its mission and
                ' carrier, and no victim row is added.
                Assert.Contains("ERROR: MS1:KA1:Center Freq (MHz)=N/A", answers.Seen.Last())
                Assert.Equal(0, form.VictimFilesTable.Rows.Count)
                form.AddVictimSFCGButton.PerformClick()
                form.AddInterfererButton.PerformClick()
                form.GenerateSimulationFilesButton.PerformClick()
                Assert.Contains("1 SETFILE GENERATED:", answers.Seen.Last())
            End Using
        End Using
        Dim generated As New DataSet
        generated.ReadXml(Path.Combine(output, "I_Satellite-Earth Station-V_SFCG-DL1-ES1.xml"))
        Dim gen = generated.Tables("GeneralInfo").Rows(0)
        ' With the ground station's 150 K, No = 10·log10(k·150) + 30 = -176.84 dBm/Hz. Io − No =
        ' -170 + 176.84 = 6.84 dB, stored as IFICIoNo, and NoverI is its negative.
        Assert.Equal({"-170.00", "-6.84", "Io over No", "6.84"}, {gen("Io"), gen("NoverI"), gen("ProtectionCriterion"), gen("IFICIoNo")})
        Dim vic = generated.Tables("VTVRLink").Rows(0)
        ' With a single member, the ID is DL1 without a suffix. The noise temperature comes from
        ' the ground-station sheet, and the 10 MHz bandwidth becomes the data loop of 10000000.0
        ' Hz.
        Assert.Equal({"SAT", "DL1", "ES", "ES1", "True", "150", "26", "10000000.0"}, {vic("TXPlayerType"), vic("TXPlayerID"), vic("RXPlayerType"), vic("RXPlayerID"), vic("RXIFIC"), vic("NoiseTemp"), vic("Frequency"), vic("BWDataLoop")})
        ' The earth-station receiver takes the APP 8 / Annex 3 pattern with the sheet's gain of 50
        ' and an efficiency of 60.0.
        Assert.Equal({"Parabolic-APP 8 / Annex 3", "50", "60.0"}, {vic("RXAntennaPattern"), vic("RXGainMaxdB"), vic("RXEfficiency")})
        Assert.Equal("Satellite", generated.Tables("ITIRLink").Rows(0)("TXPlayerID"))
    End Sub

    ''' <summary>A new reference bandwidth in the criteria window shifts the second criterion's Io too.</summary>
    <Fact>
    Public Sub CriteriaWindowRescalesTheSecondCriterionWithTheReferenceBandwidth()
        ' The same empty DataTable is passed for all three tables, so the criteria window starts
        ' with nothing preset.
        Dim empty As New DataTable
        Using form As New InterferenceCriteriaForm(empty, empty, empty, True)
            ' Criterion #2 has to be switched on before getCrit2 returns its semicolon-separated
            ' line with the Io value.
            form.AdditionalCriterion.Checked = True
            ' 1 kHz to 1 MHz adds 30 dB: -180 becomes -150.
            form.RefBW.SelectedIndex = 3
            Assert.StartsWith("Criterion #2 ; -150.00 ;", form.getCrit2())
        End Using
    End Sub

    ''' <summary>
    ''' 0.05 day is 4320 s, which at 360 s is 12 steps. Both the victim's transmitter and the first
    ''' interferer's are set to GSO at 0°E.
    ''' </summary>
    Private Function SaveTinyRun(name As String) As String
        Dim ds = NewSetup()
        ds.Tables("GeneralInfo").Rows(0)("SimulationDuration") = "0.05"
        ds.Tables("GeneralInfo").Rows(0)("SimulationStep") = "360"
        For Each link In {ds.Tables("VTVRLink").Rows(0), ds.Tables("ITIRLink").Rows(0)}
            link("TXPlayerType") = "GSO"
            link("TXLongitude") = "0"
        Next
        Return SaveSetup(ds, name)
    End Function

    ''' <summary>
    ''' The multi-run manager opened from the setup page runs a setup file in the background
    ''' with the interference and spectrum charts and writes its outputs beside it.
    ''' </summary>
    <Fact>
    Public Sub MultiRunManagerRunsASetupFileAndWritesItsOutputs()
        Dim setup = SaveTinyRun("tiny.xml")
        Using main = MainFormBehindLicence.Start()
            ' The manager is read from a private field of the main window, so the instance the
            ' button shows can be driven directly.
            Dim multiRun = CType(MainFormBehindLicence.Field(main, "MultiRunMgmObj"), MultiRunManagerForm)
            MainFormBehindLicence.Ctl(Of SimpleButton)(main.HomeFormObject, "MultiRunBtn").PerformClick()
            Assert.True(multiRun.Visible)
            ' The main window is hidden while the manager is shown, and reappears when Cancel
            ' closes the manager.
            Assert.False(main.Visible)
            Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.ChooseFile(dlg, setup))
                multiRun.AddButton.PerformClick()
                ' The one dialog seen is the file chooser. A valid, consistent setup is added
                ' without any pop-up.
                Assert.Equal(1, answers.Seen.Count)
            End Using
            multiRun.IoCHART.Checked = True
            multiRun.SectrumCHART.Checked = True
            ' The batch runs inside this click. By the time it returns, the label reports
            ' completion and the button reads "OK".
            multiRun.OKBtn.PerformClick()
            Assert.StartsWith("SIMULATIONS COMPLETED", multiRun.LabelMulti.Text)
            Assert.Equal("OK", multiRun.OKBtn.Text)
            ' Outputs go into a folder named after the setup file without extension, next to that
            ' file.
            Dim outputs = Directory.GetFiles(Path.Combine(Folder, "tiny")).Select(Function(f) Path.GetFileName(f)).ToList()
            Assert.Contains("tiny.SIM", outputs)
            Assert.Contains("tiny.CDF", outputs)
            Assert.Contains("tiny_Io_CDF_CT.png", outputs)
            Assert.Contains("tiny_Spectrum_1.png", outputs)
            ' A second OK click confirms the results and sets the button back to "START
            ' SIMULATION".
            multiRun.OKBtn.PerformClick()
            Assert.Equal("START SIMULATION", multiRun.OKBtn.Text)
            multiRun.CancelBtn.PerformClick()
            Assert.False(multiRun.Visible)
            Assert.True(main.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Rules: a file that is no setup or fails the consistency check is not added; ABORT during
    ''' the first run stops the batch before the second file.
    ''' </summary>
    <Fact>
    Public Sub MultiRunManagerRefusesBadFilesAndAbortStopsTheBatch()
        Dim inconsistent = NewSetup()
        inconsistent.Tables("GeneralInfo").Rows(0)("SimulationStep") = "0"
        Dim longRun = NewSetup()
        longRun.Tables("GeneralInfo").Rows(0)("SimulationDuration") = "1"
        ' The dialogs pair up in order. The link file is chooser 0 and its rejection 1; the zero
        ' step is chooser 2 and its consistency pop-up 3; then the choosers of the two valid
        ' setups follow.
        Dim files As New Queue(Of String)({SaveLinkSetup("link.xml", True, "S", "E"), SaveSetup(inconsistent, "zero.xml"), SaveSetup(longRun, "first.xml"), SaveTinyRun("second.xml")})
        Using form As New MultiRunManagerForm()
            form.Show()
            Using answers As New DialogAnswerer(
                Sub(dlg)
                    If TypeOf dlg Is MsgPopUp OrElse TypeOf dlg Is ConsistencyPopUp Then
                        DialogAnswerer.Press(dlg, "OK")
                    Else
                        DialogAnswerer.ChooseFile(dlg, files.Dequeue())
                    End If
                End Sub)
                For i = 1 To 4
                    form.AddButton.PerformClick()
                Next
                Assert.Contains("link.xml" & vbNewLine & "FILE NOT VALID", answers.Seen(1))
                Assert.Contains("unconsistencies found on zero.xml", answers.Seen(3))
            End Using
            ' Only first.xml and second.xml were added. first.xml lasts one day so that the abort
            ' can land during it.
            Assert.Equal(2, form.CardView1.RowCount)
            ' The timer's Tick runs on the UI thread while the running batch pumps messages.
            ' Stopping it first makes it fire once, and pressing OK again during a run acts as
            ' ABORT.
            Using abort As New Timer With {.Interval = 1}
                AddHandler abort.Tick, Sub()
                                           abort.Stop()
                                           form.OKBtn.PerformClick()
                                       End Sub
                abort.Start()
                ' This click starts the batch and returns only after the abort has ended it.
                form.OKBtn.PerformClick()
            End Using
            Assert.Equal("SIMULATIONS ABORTED", form.LabelMulti.Text)
            Assert.Equal("OK", form.OKBtn.Text)
            ' The aborted first run writes no .SIM file, and the second file never gets an output
            ' folder.
            Assert.False(File.Exists(Path.Combine(Folder, "first", "first.SIM")))
            Assert.False(Directory.Exists(Path.Combine(Folder, "second")))
        End Using
    End Sub

    ''' <summary>The default new setup that the main window writes (NewFile.xml).</summary>
    Friend Shared ReadOnly NewFileXml As New Lazy(Of String)(
        Function()
            ' Starting and closing the main window once writes NewFile.xml into the setup folder.
            ' Lazy makes this happen once for all the tests that read it.
            Using main = MainFormBehindLicence.Start()
            End Using
            Return File.ReadAllText(Path.Combine(FormatAndConstantModule.SetupFolder, "NewFile.xml"))
        End Function)

    ''' <summary>The default new setup, read as the main window loads a setup.</summary>
    Private Shared Function NewSetup() As DataSet
        ' initDS gives each of the three tables a row. Those rows are deleted so that the rows
        ' read from NewFile.xml are the ones the tests reach as Rows(0).
        Dim ds As New DataSet
        DSMgmModule.initDS(ds)
        For Each table In {"GeneralInfo", "VTVRLink", "ITIRLink"}
            ds.Tables(table).Rows(0).Delete()
        Next
        ds.ReadXml(New StringReader(NewFileXml.Value))
        Return ds
    End Function

    ''' <summary>Writes a setup file into the test folder.</summary>
    Private Function SaveSetup(ds As DataSet, name As String) As String
        ' WriteXml, by default, writes the data without the schema, the same form in which the
        ' tests read setup files back.
        Dim file = Path.Combine(Folder, name)
        ds.WriteXml(file)
        Return file
    End Function

    ''' <summary>Runs the check before a run, answering its pop-ups; returns its result and what they showed.</summary>
    Private Shared Function Check(ds As DataSet, ByRef shown As String, ParamArray answers As String()) As Boolean
        Dim seen As List(Of String)
        Dim result As Boolean
        ' Each pop-up is answered with the first of the given captions that applies, for example
        ' YES to the question and OK to the message.
        Using answerer As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, answers))
            ' The check is given a fixed file name, which it only names in its messages, plus a
            ' False flag. It returns whether the run may go ahead.
            result = DSCheckModule.CheckConsistencySETUP(ds, "C:\runs\case.xml", False)
            ' The list is taken before the answerer is disposed at the end of the Using block.
            seen = answerer.Seen
        End Using
        ' All pop-up texts are joined with LF, so a single Contains can find a message in any of
        ' them.
        shown = String.Join(vbLf, seen)
        Return result
    End Function

    ''' <summary>Rules: the default setup passes; each value out of range is reported in the pop-up.</summary>
    <Theory>
    <InlineData("", "", "", "")>
    <InlineData("GeneralInfo", "EpochDate", "31/02/2024", "EpochDate = 31/02/2024  not applicable")>
    <InlineData("GeneralInfo", "EpochTime", "", "EpochTime =   not applicable")>
    <InlineData("GeneralInfo", "IoCriterion1", "a ; b", "Io criterion #1 format not valid")>
    <InlineData("GeneralInfo", "NumberOfInterferers", "0", "NumberOfInterferers = 0")>
    <InlineData("VTVRLink", "TXEccentricity", "1.5", "TXEccentricity = 1.50")>
    <InlineData("VTVRLink", "RXAntennaPattern", "Dish", "RXAntennaPattern = Dish is not applicable")>
    <InlineData("VTVRLink", "RXPlayerType", "RADAR", "VICTIM SYSTEM PARAMETERS")>
    <InlineData("ITIRLink", "SubsetID", "LONGID", "Subset ID shall be not longer than 5 characters")>
    <InlineData("ITIRLink", "RXPlayerType", "NONE", "Interferer RXPlayerType / TXPlayerType combination not valid")>
    <InlineData("ITIRLink", "TXPolarisationLoss", "-1", "INTERFERING SYSTEM PARAMETERS  #1")>
    Public Sub TheCheckBeforeARunReportsEachValueOutOfRange(table As String, column As String, value As String, message As String)
        Dim ds = NewSetup()
        ' Only row 0 of the named table changes. The empty row of data leaves the default setup as
        ' it is.
        If table <> "" Then ds.Tables(table).Rows(0)(column) = value
        Dim shown As String = ""
        Dim ok = Check(ds, shown, "OK")
        ' The check must pass only for the unchanged setup. In that case, the empty expected
        ' message is contained in any text.
        Assert.Equal(table = "", ok)
        Assert.Contains(message, shown)
    End Sub

    ''' <summary>
    ''' Aircraft track: the steps along the track are worked out by the run from the time frame, so a
    ''' track given by its start and end passes the check.
    ''' </summary>
    <Fact>
    Public Sub TheCheckBeforeARunPassesAnAircraftTrackGivenByItsEnds()
        Dim ds = NewSetup()
        Dim victim = ds.Tables("VTVRLink").Rows(0)
        victim("RXPlayerType") = "AIRPLANE"
        victim("RXPlayerID") = "Flight 1"
        For Each column In {"LongitudeStart", "LatitudeStart", "AltitudeStart", "LongitudeEnd", "LatitudeEnd", "AltitudeEnd"}
            ' The start columns get 1 and the end columns 10. Only the two ends of the track are
            ' given, with no steps in between.
            victim(column) = If(column.EndsWith("End"), "10", "1")
        Next
        Dim shown As String = ""
        ' The joined pop-up text is used as the failure message, so a failure shows what the check
        ' reported.
        Assert.True(Check(ds, shown, "OK"), shown)
    End Sub

    ''' <summary>
    ''' External trajectories: a missing file stops the run; a file shorter than the run, once
    ''' the proposed step and duration are accepted, sets them into the setup.
    ''' </summary>
    <Fact>
    Public Sub TheCheckBeforeARunChecksExternalTrajectoryFiles()
        Dim ds = NewSetup()
        Dim gen = ds.Tables("GeneralInfo").Rows(0)
        Dim vic = ds.Tables("VTVRLink").Rows(0)
        vic("TXPlayerType") = "EXT"
        ' The transmitter's epoch is copied from the run's, so the file and the run start at the
        ' same instant.
        vic("TXEpochDate") = gen("EpochDate")
        vic("TXEpochTime") = gen("EpochTime")
        vic("TXExternalFilename") = Path.Combine(Folder, "missing.OUT")
        Dim shown As String = ""
        Assert.False(Check(ds, shown, "OK"))
        ' The message gives the file path, then a line break, then "HAS NOT BEEN FOUND".
        Assert.Contains("missing.OUT" & vbNewLine & " HAS NOT BEEN FOUND", shown)

        ' Half a day at 120 s: shorter than the one-day run, with a coarser step than its 60 s.
        Dim trajectory = Path.Combine(Folder, "track.OUT")
        ' 361 lines at 120 s run from 0 to 43200 s, which is 0.5 day.
        File.WriteAllLines(trajectory, Enumerable.Range(0, 361).Select(Function(i) $"{i * 120} {7000 + i} 0 0"))
        vic("TXExternalFilename") = trajectory
        ' YES accepts the proposed step and duration, and OK closes the message that follows.
        Assert.True(Check(ds, shown, "YES", "OK"))
        Assert.Contains("Simulation duration > External File duration", shown)
        Assert.Contains("Simulation time step: 60 s", shown)
        ' Accepting writes the values back into GeneralInfo with two decimals: the step stays at
        ' 60, and the duration drops to the file's 0.5 day.
        Assert.Equal({"60.00", "0.50"}, {gen("SimulationStep"), gen("SimulationDuration")})
    End Sub

    ''' <summary>Memory estimate: a consistent but huge run (10000 days at 1 s) asks first; No starts nothing.</summary>
    <Fact>
    Public Sub StartOfARunBeyondTheMemoryEstimateAsksAndNoStartsNothing()
        Dim ds = NewSetup()
        ' 10000 days at 1 s is 864,000,000 steps, well beyond the estimate.
        ds.Tables("GeneralInfo").Rows(0)("SimulationDuration") = "10000"
        ds.Tables("GeneralInfo").Rows(0)("SimulationStep") = "1"
        ' The main window starts with this file loaded, so Start checks the huge setup itself.
        Using main = MainFormBehindLicence.Start(SaveSetup(ds, "huge.xml"))
            Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "NO"))
                MainFormBehindLicence.Ctl(Of SimpleButton)(main.HomeFormObject, "StartButton").PerformClick()
                ' The memory question is the only pop-up. Answering NO leaves no simulation object
                ' behind.
                Assert.Equal(1, answers.Seen.Count)
                Assert.Contains("Excessive memory usage", answers.Seen(0))
            End Using
            Assert.Null(main.SimulationObj)
        End Using
    End Sub

End Class
