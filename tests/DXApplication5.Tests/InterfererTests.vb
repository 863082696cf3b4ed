Imports DXApplication5
Imports DevExpress.XtraEditors
Imports H = DXApplication5.Tests.MainFormBehindLicence

''' <summary>
''' I: the interferer page of the main window, its cards and sub-forms, as a user runs them: each
''' edit reaches the ITIRLink row when the page is left, and comes back when the setup is loaded.
''' </summary>
Public Class InterfererTests

    Private Shared ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "InterfererTests")

    Private Shared Sub Click(form As Object, button As String)
        H.Ctl(Of SimpleButton)(form, button).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Opens the interferer page of a new setup.</summary>
    Private Shared Function OpenPage() As MainFormBehindLicence
        Dim main = H.Start()
        Click(main, "InterferersButton")
        Return main
    End Function

    ''' <summary>Clicks a type tile of the transmitter or receiver menu.</summary>
    Private Shared Sub ClickTile(menu As InterfererMenuTile, name As String)
        Dim item = menu.TileControl1.Groups.SelectMany(Function(g) g.Items).First(Function(t) t.Name = name)
        H.CallPrivate(menu.TileControl1, "OnItemClick", New TileItemEventArgs(item))
    End Sub

    ''' <summary>Leaves the page for the setup page, saves the setup as a user does, and opens it again.</summary>
    Private Shared Function SaveAndReload(main As MainFormBehindLicence, name As String) As MainFormBehindLicence
        Click(main, "SetupButton")
        Directory.CreateDirectory(Folder)
        Dim file = Path.Combine(Folder, name & ".xml")
        main.SetupFilePath = file
        Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK"))
            main.ActionHome("SAVESETUP")
        End Using
        main.Dispose()
        ' An external trajectory not given is reported on loading.
        Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK"))
            Dim loaded = H.Start(file)
            Click(loaded, "InterferersButton")
            Return loaded
        End Using
    End Function

    Private Shared Function Row(main As MainForm, index As Integer) As DataRow
        Return main.DSworking.Tables("ITIRLink").Rows(index)
    End Function

    <Fact>
    Public Sub I1_CardsAreAddedBrowsedGivenASubsetAndRemoved()
        Dim main = OpenPage()
        Try
            Dim page = main.InterfererFormObject
            Click(page, "AddButton")
            Click(page, "AddButton")
            Assert.Equal(3, page.CardView1.RowCount)
            ' The new third card starts with no types: the user picks ES to SAT and names it.
            Assert.Equal("NONE", page.ITPlayerType)
            ClickTile(page.ITMenuObject, "ES")
            ClickTile(page.IRMenuObject, "SAT")
            page.ITMainFormObject.DynES.ID.Text = "Third ES"
            page.CardView1.GetDataRow(2)("SUBSET") = "B"
            ' Browsing to the first card and back keeps what was typed in the third.
            page.CardView1.FocusedRowHandle = 0
            Assert.Equal("SAT", page.ITPlayerType)
            page.CardView1.FocusedRowHandle = 2
            Assert.Equal("Third ES", page.ITMainFormObject.DynES.ID.Text)
            ' The second card is removed after the confirmation.
            page.CardView1.FocusedRowHandle = 1
            Using answers As New DialogAnswerer(Sub(dlg) DialogAnswerer.Press(dlg, "OK"))
                Click(page, "RemoveButton")
                Assert.Contains(answers.Seen, Function(s) s.Contains("Deleting interferer number 2"))
            End Using
            Click(main, "SetupButton")
            Assert.Equal(2, main.DSworking.Tables("ITIRLink").Rows.Count)
            Assert.Equal("ES", Row(main, 1)("TXPlayerType"))
            Assert.Equal("Third ES", Row(main, 1)("TXPlayerID"))
            Assert.Equal("B", Row(main, 1)("SubsetID"))

            main = SaveAndReload(main, "I1")
            page = main.InterfererFormObject
            Assert.Equal(2, page.CardView1.RowCount)
            Assert.Equal("Third ES", page.CardView1.GetDataRow(1)("TRANSMITTER"))
            Assert.Equal("B", page.CardView1.GetDataRow(1)("SUBSET"))
        Finally
            main.Dispose()
        End Try
    End Sub

    <Theory>
    <InlineData("SAT", "GSO", "GSO")>
    <InlineData("ES", "SAT", "SAT")>
    <InlineData("EXT", "ES", "ES")>
    <InlineData("GSO", "ES", "ES")>
    <InlineData("FS", Nothing, "NONE (FS)")>
    <InlineData("MOBILE", Nothing, "NONE (Mobile)")>
    <InlineData("HAPS", Nothing, "HAPS AIRSHIP")>
    <InlineData("EESS", Nothing, "NONE (EESS)")>
    Public Sub I2_TheChosenTransmitterAndReceiverTypesAreStoredAndLoaded(transmitter As String, receiverTile As String, receiver As String)
        Dim main = OpenPage()
        Try
            Dim page = main.InterfererFormObject
            ClickTile(page.ITMenuObject, transmitter)
            If receiverTile IsNot Nothing Then ClickTile(page.IRMenuObject, receiverTile)
            Assert.Equal(receiver, page.IRPlayerType)
            Click(main, "SetupButton")
            Assert.Equal(transmitter, Row(main, 0)("TXPlayerType"))
            Assert.Equal(receiver, Row(main, 0)("RXPlayerType"))

            main = SaveAndReload(main, "I2" & transmitter)
            page = main.InterfererFormObject
            Assert.Equal(transmitter, page.ITPlayerType)
            Assert.Equal(receiver, page.IRPlayerType)
        Finally
            main.Dispose()
        End Try
    End Sub

End Class
