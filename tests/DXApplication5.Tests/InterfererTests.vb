Imports DXApplication5
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Utils
Imports H = DXApplication5.Tests.MainFormBehindLicence

''' <summary>
''' The interferer page of the main window, its cards and sub-forms, as a user runs them: each
''' edit reaches the ITIRLink row when the page is left, and comes back when the setup is loaded.
''' </summary>
<ClosesItsWindows>
Public Class InterfererTests

    ''' <summary>
    ''' Shared by every test in the class; each test saves under its own file name (Cards,
    ''' TransmitterRF, PowerDensity, Populations, OneParameter, Transmitters), so the tests never
    ''' overwrite one another's setups.
    ''' </summary>
    Private Shared ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "InterfererTests")

    Private Shared Sub Click(form As Object, button As String)
        ' H.Ctl looks the button up by name, so a renamed designer control fails here and not at a
        ' later assertion.
        H.Ctl(Of SimpleButton)(form, button).PerformClick()
        ' DoEvents lets the messages queued by the click run before the caller reads any state, so
        ' the page, the cards and the rows have caught up with the click.
        Application.DoEvents()
    End Sub

    ''' <summary>Opens the interferer page of a new setup.</summary>
    Private Shared Function OpenPage() As MainFormBehindLicence
        ' A start with no file gives a new setup that already holds one card, which is why two
        ' AddButton clicks in the first test give three cards.
        Dim main = H.Start()
        Click(main, "InterferersButton")
        Return main
    End Function

    ''' <summary>Clicks a type tile of the transmitter or receiver menu.</summary>
    Private Shared Sub ClickTile(menu As InterfererMenuTile, name As String)
        ' The items of all groups are flattened and matched by Name. First throws when no tile has
        ' that name, so a renamed tile fails at once.
        Dim item = menu.TileControl1.Groups.SelectMany(Function(g) g.Items).First(Function(t) t.Name = name)
        ' The item goes to the control's non-public OnItemClick through H.CallPrivate, so the menu
        ' reacts as it would to a click on the tile.
        H.CallPrivate(menu.TileControl1, "OnItemClick", New TileItemEventArgs(item))
    End Sub

    ''' <summary>Leaves the page for the setup page, saves the setup as a user does, and opens it again.</summary>
    Private Shared Function SaveAndReload(main As MainFormBehindLicence, name As String) As MainFormBehindLicence
        ' The setup page is opened before saving so that the ITIRLink rows hold the page's last
        ' edits when SAVESETUP writes the file.
        Click(main, "SetupButton")
        ' CreateDirectory does nothing when the folder is already there, so every test can call
        ' it.
        Directory.CreateDirectory(Folder)
        Dim file = Path.Combine(Folder, name & ".xml")
        ' The path is set before the save action, so the file is written under the test's own name
        ' in the shared folder.
        main.SetupFilePath = file
        ' Any dialog raised while saving is answered with OK, so the save never blocks on a modal
        ' window.
        Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK"))
            main.ActionHome("SAVESETUP")
        End Using
        ' The saved window is disposed before loading, so only the reloaded window stays open. The
        ' callers reassign their variable, so their Finally disposes the new one.
        main.Dispose()
        ' An external trajectory not given is reported on loading.
        Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK"))
            ' The answerer stays alive until the page button has been clicked. Return inside Using
            ' still disposes it once the loaded window is handed back.
            Dim loaded = H.Start(file)
            Click(loaded, "InterferersButton")
            Return loaded
        End Using
    End Function

    Private Shared Function Num(edit As TextEdit) As Double
        ' Values are parsed through the program's own TextBoxToDouble, so the assertions compare
        ' numbers and not the formatting of the text, e.g. "2.25" against 2.25.
        Return FormatAndConstantModule.TextBoxToDouble(edit.Text)
    End Function

    Private Shared Function Row(main As MainForm, index As Integer) As DataRow
        ' Index is zero-based: the first card is Rows(0). The rows are only up to date after the
        ' page has been left.
        Return main.DSworking.Tables("ITIRLink").Rows(index)
    End Function

    <Fact>
    Public Sub CardsAreAddedBrowsedGivenASubsetAndRemoved()
        Dim main = OpenPage()
        Try
            Dim page = main.InterfererFormObject
            Click(page, "AddButton")
            ' One card exists from the start, so two adds give three, and the third card is the
            ' one focused afterwards.
            Click(page, "AddButton")
            Assert.Equal(3, page.CardView1.RowCount)
            ' The new third card starts with no types: the user picks ES to SAT and names it.
            Assert.Equal("NONE", page.ITPlayerType)
            ClickTile(page.ITMenuObject, "ES")
            ClickTile(page.IRMenuObject, "SAT")
            page.ITMainFormObject.DynES.ID.Text = "Third ES"
            ' SUBSET is written straight into the card's data row and not through an editor. It
            ' still reaches SubsetID in the link table.
            page.CardView1.GetDataRow(2)("SUBSET") = "B"
            ' Browsing to the first card and back keeps what was typed in the third.
            page.CardView1.FocusedRowHandle = 0
            Assert.Equal("SAT", page.ITPlayerType)
            page.CardView1.FocusedRowHandle = 2
            Assert.Equal("Third ES", page.ITMainFormObject.DynES.ID.Text)
            ' The second card is removed after the confirmation, and kept when it is closed unanswered.
            page.CardView1.FocusedRowHandle = 1
            ' Closing the confirmation without a button counts as a refusal, so the count stays at
            ' 3.
            Using answers As New DialogAnswerer(Sub(dlg) dlg.Close())
                Click(page, "RemoveButton")
            End Using
            Assert.Equal(3, page.CardView1.RowCount)
            Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK"))
                Click(page, "RemoveButton")
                ' The message numbers cards from one: focused handle 1 is "interferer number 2".
                Assert.Contains(answers.Seen, Function(s) s.Contains("Deleting interferer number 2"))
            End Using
            Click(main, "SetupButton")
            ' With the second card gone, the third card has moved up to Rows(1).
            Assert.Equal(2, main.DSworking.Tables("ITIRLink").Rows.Count)
            Assert.Equal("ES", Row(main, 1)("TXPlayerType"))
            Assert.Equal("Third ES", Row(main, 1)("TXPlayerID"))
            Assert.Equal("B", Row(main, 1)("SubsetID"))

            ' Reassigned so that Finally disposes the reloaded window. SaveAndReload has already
            ' disposed the first one.
            main = SaveAndReload(main, "Cards")
            page = main.InterfererFormObject
            Assert.Equal(2, page.CardView1.RowCount)
            ' The TRANSMITTER column of the card shows the player ID typed on the ES form.
            Assert.Equal("Third ES", page.CardView1.GetDataRow(1)("TRANSMITTER"))
            Assert.Equal("B", page.CardView1.GetDataRow(1)("SUBSET"))
        Finally
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TransmitterRFWithMaskTableAndConeIsStoredAndLoaded()
        Dim main = OpenPage()
        Try
            ' The only card is card 0, so every field typed here lands in Rows(0).
            Dim tx = main.InterfererFormObject.ITMainFormObject.TXPars
            tx.TXPower.Text = "12.5"
            tx.Frequency.Text = "2.25"
            ' The page shows 64 while the row stores "64000", a factor of 1000. The reload at 144
            ' turns it back into 64.
            tx.SymbolRate.Text = "64"
            tx.DutyCycleValue.Text = "40"
            ' One answerer serves the three dialogs the buttons open and tells them apart by type.
            ' Any dialog other than the first two is cast to ExclusionConeForm, and every one is
            ' closed with its AcceptData button.
            Using answers As New DialogAnswerer(
                Sub(dlg)
                    If TypeOf dlg Is ButterworthFilterForm Then
                        CType(dlg, ButterworthFilterForm).Order.Text = "3"
                        CType(dlg, ButterworthFilterForm).Frequency.Text = "0.5"
                    ElseIf TypeOf dlg Is VcmAcmForm Then
                        With CType(dlg, VcmAcmForm)
                            ' The three angle/gain pairs are stored as two semicolon lists,
                            ' "5;15;30" and "0.5;2;4", checked at 139.
                            .Angle1.Text = "5" : .Gain1.Text = "0.5"
                            .Angle2.Text = "15" : .Gain2.Text = "2"
                            .Angle3.Text = "30" : .Gain3.Text = "4"
                        End With
                    Else
                        CType(dlg, ExclusionConeForm).ExclusionAngle.Text = "12.5"
                    End If
                    H.Ctl(Of SimpleButton)(dlg, "AcceptData").PerformClick()
                End Sub)
                Click(tx, "TXButterworth")
                Click(tx, "VcmAcmButton")
                Click(tx, "ExclusionButton")
            End Using
            ' The caption shows the angle with two decimals: 12.5 becomes "12.50 deg".
            Assert.Equal("DL EXCLUSION CONE" & vbCrLf & "12.50 deg", tx.ExclusionButton.Text)
            Click(main, "SetupButton")
            Dim r = Row(main, 0)
            Assert.Equal({"12.5", "2.25", "64000", "40"}, {r("TXPower"), r("Frequency"), r("SymbolRate"), r("DutyCycle")})
            ' The filter flag is stored as the text "True", next to its order and frequency.
            Assert.Equal({"True", "3", "0.5"}, {r("ButterWorth"), r("ButterWorthOrder"), r("ButterWorthFrequency")})
            Assert.Equal({"True", "5;15;30", "0.5;2;4"}, {r("VcmAcmMode"), r("VcmAcmAngle"), r("VcmAcmGain")})
            Assert.Equal("12.5", r("ExclusionAngle"))

            main = SaveAndReload(main, "TransmitterRF")
            tx = main.InterfererFormObject.ITMainFormObject.TXPars
            Assert.Equal({12.5, 2.25, 64, 40}, {tx.TXPower, tx.Frequency, tx.SymbolRate, tx.DutyCycleValue}.Select(AddressOf Num))
            Assert.True(tx.ButterworthFilter AndAlso tx.VcmAcm AndAlso tx.ExclusionCone)
            ' The last argument is the precision: equal to 6 decimal places.
            Assert.Equal(3, Num(tx.ButterWorthObj.Order), 6)
            ' The loaded table is shown whole and written back unchanged when the page is left.
            Assert.Equal({30.0, 4.0}, {tx.VcmAcmObj.Angle3, tx.VcmAcmObj.Gain3}.Select(AddressOf Num))
            Assert.Equal(12.5, Num(tx.ExclusionConeObj.ExclusionAngle), 6)
            Click(main, "SetupButton")
            ' Leaving the page again rebuilds the lists from the loaded table, and they come out
            ' as they were saved.
            Assert.Equal({"5;15;30", "0.5;2;4"}, {Row(main, 0)("VcmAcmAngle"), Row(main, 0)("VcmAcmGain")})
        Finally
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub PowerDensityIficAndHybridRangingAreStoredAndLoaded()
        Dim main = OpenPage()
        Try
            Dim page = main.InterfererFormObject
            ' The same form objects serve every card and show whichever card is focused, so it is
            ' still used after AddButton to fill the second card.
            Dim it = page.ITMainFormObject
            ' First card: satellite to earth station with hybrid ranging at 22.5 deg.
            it.ModulationPars.ModulationType.SelectedItem = "Hybrid Ranging Signal"
            it.ModulationPars.ModulationIndex.Text = "1.2"
            ' The subcarrier typed as 500 is stored as "500000" (×1000). Mod225 is stored as
            ' ToneModulationIndex "22.5".
            it.ModulationPars.Subcarrier.Text = "500"
            Click(it.ModulationPars, "Mod225")
            ' Choosing hybrid ranging hides the symbol-rate item of the layout.
            Assert.Equal(LayoutVisibility.Never, it.TXPars.LCISymbolRate.Visibility)

            ' Second card: a power density emulated by BPSK, then given in IFIC form.
            Click(page, "AddButton")
            ClickTile(page.ITMenuObject, "SAT")
            ClickTile(page.IRMenuObject, "ES")
            it.ModulationPars.ModulationType.SelectedItem = "Interference Power Density"
            Dim density = it.ModulationPars.PowerDensityObj
            ' Choosing the density type opens its sub-form at once.
            Assert.True(density.Visible)
            density.Bandwidth.Text = "100"
            density.PowerLevel.Text = "-20"
            Click(density, "AcceptData")
            ' Accepting replaces the density type with a BPSK carrier. Bandwidth 100 becomes
            ' symbol rate 1000 (×10), and level -20 becomes power -10 (+10 dB), the same rule as
            ' the theory further down.
            Assert.Equal("BPSK", it.ModulationPars.ModulationType.SelectedItem)
            Assert.Equal(-10, Num(it.TXPars.TXPower), 6)
            Assert.Equal(1000, Num(it.TXPars.SymbolRate), 6)
            ' The IFIC density follows the new power: -10 dBW over 1000 ks/s is -70 dBW/Hz.
            Assert.Equal(-70, Num(it.IficPars.TXIFICPowerDensity), 6)
            Click(it.ModulationPars, "IficButton")
            Assert.True(it.IficFlag)
            ' Once IFIC is on, the SYSTEMS text of card 2 (row 1) starts with "IFIC" and the two
            ' types.
            Assert.StartsWith("IFIC SAT - ES", page.CardView1.GetDataRow(1)("SYSTEMS").ToString())
            it.IficPars.TXIFICPowerDensity.Text = "-60"
            ' Power follows the typed density: -60 dBW/Hz over 1000 ks/s, i.e. 10^6 s/s or +60 dB,
            ' gives 0 dBW.
            Assert.Equal(0, Num(it.TXPars.TXPower), 6)

            Click(main, "SetupButton")
            Assert.Equal({"Hybrid Ranging Signal", "1.2", "500000", "22.5"}, {Row(main, 0)("ModulationScheme"), Row(main, 0)("ModulationIndex"), Row(main, 0)("ToneFrequency"), Row(main, 0)("ToneModulationIndex")})
            ' TXIFICBandwidth is the symbol rate times 1000: 1000 becomes "1000000".
            Assert.Equal({"True", "-60", "1000000"}, {Row(main, 1)("TXIFIC"), Row(main, 1)("IFICPowerDensity"), Row(main, 1)("TXIFICBandwidth")})

            main = SaveAndReload(main, "PowerDensity")
            page = main.InterfererFormObject
            it = page.ITMainFormObject
            Assert.Equal("Hybrid Ranging Signal", it.ModulationPars.ModulationType.SelectedItem)
            Assert.True(it.ModulationPars.Mod225.Checked)
            Assert.Equal(500, Num(it.ModulationPars.Subcarrier), 6)
            ' The IFIC state of card 2 is only shown once that card is focused.
            page.CardView1.FocusedRowHandle = 1
            Assert.True(it.IficFlag)
            Assert.Equal(-60, Num(it.IficPars.TXIFICPowerDensity), 6)
        Finally
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub StationPopulationsAreStoredAndLoaded()
        Dim main = OpenPage()
        Try
            Dim page = main.InterfererFormObject
            ' The transmitter and receiver forms are shared by all cards, like it above.
            Dim it = page.ITMainFormObject, ir = page.IRMainFormObject
            ' Fixed service stations at sea, with a manual elevation distribution.
            ClickTile(page.ITMenuObject, "FS")
            it.DynFS.ID.Text = "FS net"
            it.DynFS.NumberStations.Text = "25"
            it.DynFS.ElevationEnd.Text = "30"
            Click(ir.DynFS, "Maritime")
            Click(ir.DynFS, "Terrestrial")
            Click(ir.DynFS, "ManualDist")
            ' After the manual distribution is chosen, its button is disabled and the Kdist field
            ' is enabled for the value.
            Assert.False(ir.DynFS.ManualDist.Enabled)
            Assert.True(ir.DynFS.Kdist.Enabled)
            ir.DynFS.Kdist.Text = "0.4"
            ' Mobile stations.
            Click(page, "AddButton")
            ClickTile(page.ITMenuObject, "MOBILE")
            it.DynMobile.ID.Text = "Mobiles"
            it.DynMobile.NumberStations.Text = "7"
            ' HAPS over an area, seen by an airship, at 7 dBW.
            Click(page, "AddButton")
            ClickTile(page.ITMenuObject, "HAPS")
            it.DynHAPS.ID.Text = "HAPS net"
            Click(it.DynHAPS, "DeplArea")
            it.DynHAPS.NumberStations.Text = "3"
            it.TXPars.TXPower.Text = "7"
            ' The receiver longitude and altitude are stored as RXLongitude and RXAltitude in the
            ' HAPS row.
            ir.DynHAPS.Longitude.Text = "12"
            ir.DynHAPS.Altitude.Text = "20"
            ' An EESS active radar scanning linearly.
            Click(page, "AddButton")
            ClickTile(page.ITMenuObject, "EESS")
            it.DynSat.ID.Text = "Radar sat"
            ' A linear scan is stored as SensorMode "LINEAR", and the scan start as
            ' ScanStartAngle, read back as a number at 253.
            Click(ir.EESSPars, "LinearScan")
            ir.EESSPars.ScanStart.Text = "-10"
            ir.EESSPars.NadirTiltAngle.Text = "30"

            Click(main, "SetupButton")
            ' Each column name is mapped to its value in row 0, in the same order as the expected
            ' texts.
            Assert.Equal({"FS net", "25", "30", "True", "False", "Manual", "0.4"}, {"TXPlayerID", "NumberOfStations", "ElevationUpper", "MaritimeStations", "TerrestrialStations", "ElevationDistribution", "Kmanual"}.Select(Function(c) Row(main, 0)(c)))
            Assert.Equal({"Mobiles", "7"}, {"TXPlayerID", "NumberOfStations"}.Select(Function(c) Row(main, 1)(c).ToString()))
            Assert.Equal({"HAPS net", "AREA", "3", "7", "12", "20"}, {"TXPlayerID", "DeploymentStrategy", "NumberOfStations", "TXPower", "RXLongitude", "RXAltitude"}.Select(Function(c) Row(main, 2)(c).ToString()))
            Assert.Equal({"Radar sat", "LINEAR", "30"}, {"TXPlayerID", "SensorMode", "TiltAngle"}.Select(Function(c) Row(main, 3)(c)))
            ' The start angle is read through DBLParameterToDBL and compared as a number, not as
            ' stored text.
            Assert.Equal(-10, Row(main, 3).DBLParameterToDBL("ScanStartAngle"), 6)

            main = SaveAndReload(main, "Populations")
            page = main.InterfererFormObject
            it = page.ITMainFormObject
            ir = page.IRMainFormObject
            Assert.Equal("FS net", it.DynFS.ID.Text)
            Assert.True(ir.DynFS.Maritime.Checked AndAlso ir.DynFS.ManualDist.Checked)
            Assert.False(ir.DynFS.Terrestrial.Checked)
            Assert.Equal(0.4, Num(ir.DynFS.Kdist), 6)
            ' Each focus change loads that card into the shared forms before they are read.
            page.CardView1.FocusedRowHandle = 1
            Assert.Equal(7, Num(it.DynMobile.NumberStations), 6)
            page.CardView1.FocusedRowHandle = 2
            Assert.True(it.DynHAPS.DeplArea.Checked)
            Assert.Equal({3.0, 7, 12}, {it.DynHAPS.NumberStations, it.TXPars.TXPower, ir.DynHAPS.Longitude}.Select(AddressOf Num))
            page.CardView1.FocusedRowHandle = 3
            Assert.True(ir.EESSPars.LinearScan.Checked)
            Assert.Equal({-10.0, 30}, {ir.EESSPars.ScanStart, ir.EESSPars.NadirTiltAngle}.Select(AddressOf Num))
        Finally
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OneParameterIsEditedOnTheChosenInterferers()
        Dim main = OpenPage()
        Try
            Dim page = main.InterfererFormObject
            ' The first card keeps the default symbol rate, which shows as "10000" in the row
            ' check at 302.
            Click(page, "AddButton")
            ClickTile(page.ITMenuObject, "SAT")
            ClickTile(page.IRMenuObject, "ES")
            Click(page, "AddButton")
            ClickTile(page.ITMenuObject, "GSO")
            ClickTile(page.IRMenuObject, "ES")
            Dim summary As String = ""
            Using answers As New DialogAnswerer(
                Sub(dlg)
                    Dim edit = CType(dlg, MultipleEdit)
                    edit.ParametersCombo.SelectedItem = "SymbolRate"
                    edit.newValue.Text = "250"
                    Click(edit, "SelectBtn")
                    edit.InterferersIndeces.Text = "2,3"
                    Click(edit, "ReplaceBtn")
                    ' The memo is read before Cancel, because the dialog is closed after that.
                    summary = edit.MemoEdit1.Text
                    Click(edit, "CancelBtn")
                End Sub)
                Click(page, "EditButton")
            End Using
            Assert.Contains("INTERFERER #3   ITEM: SymbolRate   VALUE: 250", summary)
            ' Cards 2 and 3 (Rows 1 and 2) now hold 250 as "250000", while card 1 keeps "10000",
            ' so the edit reached only the listed cards and held despite Cancel.
            Assert.Equal({"10000", "250000", "250000"}, main.DSworking.Tables("ITIRLink").Rows.Cast(Of DataRow).Select(Function(r) r("SymbolRate")))
            ' Handle 2 is card 3. Its form shows the edited 250.
            page.CardView1.FocusedRowHandle = 2
            Assert.Equal(250, Num(page.ITMainFormObject.TXPars.SymbolRate), 6)

            main = SaveAndReload(main, "OneParameter")
            main.InterfererFormObject.CardView1.FocusedRowHandle = 1
            Assert.Equal(250, Num(main.InterfererFormObject.ITMainFormObject.TXPars.SymbolRate), 6)
        Finally
            main.Dispose()
        End Try
    End Sub

    ' ---- The rules the jobs rest on ----

    <Theory>
    <InlineData(2.5, -33.2, -23.2, 25)>
    Public Sub APowerDensityIsEmulatedByABpskTenTimesWider(bandwidth As Double, level As Double, power As Double, symbolRate As Double)
        Using density As New InterferencePowerDensitySubForm
            density.Bandwidth.Text = bandwidth.ToString()
            ' The outputs follow the typed text without an accept: bandwidth 2.5 gives symbol rate
            ' 25 (×10), and level -33.2 gives power -23.2 (+10 dB).
            density.PowerLevel.Text = level.ToString()
            Assert.Equal(power, Num(density.PowerLevelOut), 6)
            Assert.Equal(symbolRate, Num(density.SymbolRate), 6)
        End Using
    End Sub

    <Fact>
    Public Sub InIficModeTheDensityHoldsAndThePowerFollowsTheBandwidth()
        ' Using disposes the window however the test ends, in place of Try/Finally.
        Using main = OpenPage()
            Dim it = main.InterfererFormObject.ITMainFormObject
            it.TXPars.TXPower.Text = "10"
            ' Outside IFIC mode the power stays as typed whatever the symbol rate.
            it.TXPars.SymbolRate.Text = "1000"
            Assert.Equal(10, Num(it.TXPars.TXPower), 6)
            Click(it.ModulationPars, "IficButton")
            ' Switching to IFIC turns the power into a density: 10 dBW over 1000 ks/s (10^6 s/s,
            ' 60 dB) gives -50 dBW/Hz.
            Assert.Equal(-50, Num(it.IficPars.TXIFICPowerDensity), 6)
            Assert.False(it.TXPars.TXPower.Enabled)
            it.TXPars.SymbolRate.Text = "100"
            ' With the density held at -50, symbol rate 100 (10^5 s/s, 50 dB) brings the power to
            ' 0 dBW.
            Assert.Equal(0, Num(it.TXPars.TXPower), 6)
            Assert.Equal(-50, Num(it.IficPars.TXIFICPowerDensity), 6)
            ' Back to the standard form the power can be typed again.
            Click(it.IficPars, "StdButton")
            Assert.False(it.IficFlag)
            Assert.True(it.TXPars.TXPower.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub EachTransmitterTypeWithItsReceiverIsStoredAndLoaded()
        ' Transmitter tile, receiver tile (none for the single-sided systems) and the receiver type.
        Dim cards = {({"SAT", "GSO", "GSO"}), ({"ES", "SAT", "SAT"}), ({"EXT", "ES", "ES"}), ({"GSO", "ES", "ES"}),
                     ({"FS", Nothing, "NONE (FS)"}), ({"MOBILE", Nothing, "NONE (Mobile)"}), ({"HAPS", Nothing, "HAPS AIRSHIP"}), ({"EESS", Nothing, "NONE (EESS)"})}
        ' The new setup already has one card, so only the cards after the first need AddButton.
        Dim main = OpenPage()
        Try
            Dim page = main.InterfererFormObject
            For i = 0 To cards.Length - 1
                If i > 0 Then Click(page, "AddButton")
                ClickTile(page.ITMenuObject, cards(i)(0))
                ' For the single-sided systems no receiver tile is clicked, and the receiver type
                ' comes from the transmitter tile alone.
                If cards(i)(1) IsNot Nothing Then ClickTile(page.IRMenuObject, cards(i)(1))
                Assert.Equal(cards(i)(2), page.IRPlayerType)
            Next
            Click(main, "SetupButton")
            ' Each row is reduced to "TX/RX" and compared in order with the table, e.g. "FS/NONE
            ' (FS)".
            Assert.Equal(cards.Select(Function(c) c(0) & "/" & c(2)), main.DSworking.Tables("ITIRLink").Rows.Cast(Of DataRow).Select(Function(r) r("TXPlayerType").ToString() & "/" & r("RXPlayerType").ToString()))

            main = SaveAndReload(main, "Transmitters")
            page = main.InterfererFormObject
            ' An external trajectory not given is reported when its card is shown.
            Using New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK"))
                For i = 0 To cards.Length - 1
                    ' Each focus change reloads the card's types from its row, so both are checked
                    ' card by card.
                    page.CardView1.FocusedRowHandle = i
                    Assert.Equal(cards(i)(0) & "/" & cards(i)(2), page.ITPlayerType & "/" & page.IRPlayerType)
                Next
            End Using
        Finally
            main.Dispose()
        End Try
    End Sub

End Class
