Imports DXApplication5
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports H = DXApplication5.Tests.MainFormBehindLicence

''' <summary>T: the tools the setup page and the panels open, as a user runs them.</summary>
Public Class ToolsTests

    Private Shared Sub Click(form As Object, button As String)
        H.Ctl(Of SimpleButton)(form, button).PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function NewFolder(name As String) As String
        Dim folder = Path.Combine(Path.GetTempPath(), "ToolsTests", name)
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Private Shared Function Num(edit As TextEdit) As Double
        Return FormatAndConstantModule.TextBoxToDouble(edit.Text)
    End Function

    ''' <summary>
    ''' Answers the dialogs a handler opens: each file dialog takes the next of the given files, the
    ''' program's messages are acknowledged and its questions answered yes.
    ''' </summary>
    Private Shared Function Answering(ParamArray files As String()) As DialogAnswerer
        Dim queue As New Queue(Of String)(files)
        Return New DialogAnswerer(
            Sub(dlg)
                If DialogAnswerer.AllControls(dlg).Any(Function(c) c.Text = "File name:") Then
                    DialogAnswerer.ChooseFile(dlg, queue.Dequeue())
                Else
                    DialogAnswerer.Press(dlg, "OK", "YES")
                End If
            End Sub)
    End Function

    ''' <summary>The rows of a database file written by an editor.</summary>
    Private Shared Function Rows(file As String) As DataRow()
        Dim ds As New DataSet
        ds.ReadXml(file)
        Return If(ds.Tables.Count = 0, {}, ds.Tables(0).Rows.Cast(Of DataRow)().ToArray())
    End Function

    Private Shared Sub SetStation(editor As DataBaseEarthStationForm, id As String, longitude As Double, latitude As Double)
        editor.ID.Text = id
        editor.Longitude.Text = longitude.ToString()
        editor.Latitude.Text = latitude.ToString()
        editor.Altitude.Text = "0.2"
    End Sub

    <Fact>
    Public Sub T1_EarthStationsAreAddedModifiedDeletedCopiedAndSaved()
        Dim folder = NewFolder("T1")
        Dim sites = Path.Combine(folder, "Sites.ESdb"), other = Path.Combine(folder, "Other.ESdb"), copy = Path.Combine(folder, "SitesCopy.ESdb")
        Using main = H.Start()
            Click(main.HomeFormObject, "ESDB")
            Dim editor = CType(H.Field(main, "ESDataBaseMgm"), DataBaseEarthStationForm)
            Dim panel = main.HomeFormObject.LinkSetupMgmObj.DynES_TX
            Using Answering(other, sites, sites)
                Click(editor, "NewDB")
                Click(editor, "NewDB")
                SetStation(editor, "Alpha", 10, 45)
                Click(editor, "AddItem")
                ' The link setup manager's earth-station panel opens the same database.
                Click(panel, "LoadDB")
            End Using
            Assert.Equal(1, panel.ComboBoxStation.Properties.Items.Count)
            SetStation(editor, "Gamma", 30, 0)
            Click(editor, "AddItem")
            SetStation(editor, "Beta", 20, -10)
            Click(editor, "AddItem")
            editor.ComboBoxStation.SelectedIndex = 0
            editor.Latitude.Text = "46"
            Click(editor, "ModifyItem")
            editor.ComboBoxStation.SelectedIndex = 2
            Assert.Equal("Gamma", editor.ID.Text)
            Click(editor, "DeleteItem")
            editor.ComboBoxStation.SelectedIndex = 0
            Using Answering(other, copy)
                Click(editor, "CopyItem")
                Click(editor, "CopyDB")
            End Using
            Click(editor, "CloseWindow")
            Assert.Null(H.Field(main, "ESDataBaseMgm"))
            ' Closing the editor reloads the panels, the link setup manager's too.
            Assert.Equal({"Alpha", "Beta"}, CType(panel.ComboBoxStation, ComboBox).Items.Cast(Of String)())
        End Using
        Assert.Equal({"Alpha|10|46", "Beta|20|-10"}, Rows(sites).Select(Function(r) r("ID") & "|" & r("Longitude") & "|" & r("Latitude")))
        Assert.Equal({"Alpha"}, Rows(other).Select(Function(r) r("ID")))
        Assert.Equal({"Alpha", "Beta"}, Rows(copy).Select(Function(r) r("ID")))
    End Sub

End Class
