Imports DXApplication5
Imports DevExpress.XtraEditors

''' <summary>S2: behind the licence the main window builds its datasets and pages.</summary>
<ClosesItsWindows>
Public Class StartTests

    <Fact>
    Public Sub WithoutALastSetupTheNewFileIsWrittenAndEveryPageShows()
        Using main = MainFormBehindLicence.Start()
            Assert.True(File.Exists(Path.Combine(FormatAndConstantModule.SetupFolder, "NewFile.xml")))
            Assert.Equal(1, main.DSworking.Tables("VTVRLink").Rows.Count)
            Dim panel = MainFormBehindLicence.Ctl(Of PanelControl)(main, "MainPanelControl")
            Assert.Same(panel, main.HomeFormObject.Parent)
            MainFormBehindLicence.Ctl(Of SimpleButton)(main, "VictimButton").PerformClick()
            Assert.Same(panel, main.VictimFormObject.Parent)
            MainFormBehindLicence.Ctl(Of SimpleButton)(main, "InterferersButton").PerformClick()
            Assert.Same(panel, main.InterfererFormObject.Parent)
            MainFormBehindLicence.Ctl(Of SimpleButton)(main, "SetupButton").PerformClick()
            Assert.Same(panel, main.HomeFormObject.Parent)
        End Using
    End Sub

End Class
