Imports DXApplication5
Imports DevExpress.XtraEditors

''' <summary>Behind the licence the main window builds its datasets and shows the setup page.</summary>
<ClosesItsWindows>
Public Class StartTests

    <Fact>
    Public Sub WithoutALastSetupTheNewFileIsWrittenAndTheSetupPageShows()
        Using main = MainFormBehindLicence.Start()
            Assert.True(File.Exists(Path.Combine(FormatAndConstantModule.SetupFolder, "NewFile.xml")))
            Assert.Equal(1, main.DSworking.Tables("VTVRLink").Rows.Count)
            Assert.Same(MainFormBehindLicence.Ctl(Of PanelControl)(main, "MainPanelControl"), main.HomeFormObject.Parent)
        End Using
    End Sub

End Class
