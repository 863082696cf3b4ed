' Edits one earth station's ID, longitude, latitude, altitude and minimum elevation, and can fill
' those fields from a station database read from an XML file. At construction the fields are
' formatted and given default values, then a default database file is loaded. The loaded DataSet,
' its EarthStationDatabase table and the chosen row are fields shared by every loader. Each loader
' replaces the DataSet, clears the selected station and rebuilds the combo box, whose item order
' matches the table's row order, so a selected index maps straight to a row.
Imports DevExpress.XtraEditors

Public Class ESDynSubFormVert

    Private SelectedDB As DataSet
    Private SelectedTable As DataTable
    Private SelectedStation As DataRow
    Private NumberOfStations As Integer
    Public DBfilepath As String
    Private DBname As String
    Private FileFilter As String = "ES DB files (*.ESdb) | *.ESdb"

    Private ESDataBaseMgm As DataBaseEarthStationForm
    Public Event UserInteraction(ByVal action As String)

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        initFormat()

        ' OpenDefaultDB swallows every exception, so a missing or unreadable default file leaves
        ' the combo box empty instead of failing construction.
        OpenDefaultDB()

    End Sub

    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) _
        Handles Longitude.EditValueChanged, Latitude.EditValueChanged, Altitude.EditValueChanged,
        ID.EditValueChanged, MinimumElevation.EditValueChanged
        ' Any edit reruns the checks on all five fields, not just on the one that changed.
        CheckPars()
    End Sub

    Private Sub initFormat()
        'Formatting of the Boxes and of the tootlips for each feature
        SetFormat(Longitude, "##0.00000 deg")
        SetFormat(Latitude, "##0.00000 deg")
        SetFormat(Altitude, "######0.0000 km")
        SetFormat(MinimumElevation, "##0.00000 deg")

        Longitude.Text = (0).ToString
        Latitude.Text = (0).ToString
        Altitude.Text = (0).ToString
        MinimumElevation.Text = (0).ToString
        ID.Text = "Earth Station"

        ID.ToolTip = "The ID shall be shorten than " + MaxIDLength.ToString + " characters"

        setTooltip(Longitude, "Longitude", "=<>=", "-180", "180 deg")
        setTooltip(Latitude, "Latitude", "=<>=", "-90", "90 deg")
        setTooltip(Altitude, "Altitude", ">=", "0 km")
        setTooltip(MinimumElevation, "Elevation", "=<>=", "0", "90 deg")

    End Sub
    ''' <summary>
    ''' No check returns early, so every helper is called for all five fields on each pass; the
    ''' result is True only when all of them pass.
    ''' </summary>
    Private Function CheckPars() As Boolean
        'ES Physical position check
        Dim check = True
        If Not checkTextEditValue(Longitude, "=<>=", -180, 180) Then
            check = False
        End If
        If Not checkTextEditValue(Latitude, "=<>=", -90, 90) Then
            check = False
        End If
        If Not checkTextEditValue(Altitude, ">=", 0) Then
            check = False
        End If
        If Not checkTextEditValue(MinimumElevation, "=<>=", 0, 90) Then
            check = False
        End If
        If Not checkLengthID(ID) Then
            check = False
        End If
        Return check
    End Function
    Private Sub FillComboBox()
        ComboBoxStation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        ComboBoxStation.Properties.Items.Clear()

        NumberOfStations = SelectedTable.Rows.Count

        ' Rows are added in table order, so combo index i is row i, which
        ' ComboBoxStation_SelectedIndexChanged relies on; an empty table gives an empty list.
        For i = 0 To NumberOfStations - 1
            Dim StationID = SelectedTable.Rows(i)("ID").ToString
            ComboBoxStation.Properties.Items.Add(StationID)
        Next
    End Sub
    Private Sub FillFields()
        ' MinimumElevation is left as it is, because the station rows carry only ID and position
        ' columns.
        If SelectedStation IsNot Nothing Then
            ID.Text = SelectedStation("ID").ToString
            Longitude.Text = SelectedStation("Longitude").ToString
            Latitude.Text = SelectedStation("Latitude").ToString
            Altitude.Text = SelectedStation("Altitude").ToString
            ComboBoxStation.SelectedItem = SelectedStation("ID")
        End If

    End Sub

    Private Sub ComboBoxStation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxStation.SelectedIndexChanged

        ' The index is -1 when nothing is selected, for example right after FillComboBox clears
        ' the items.
        If ComboBoxStation.SelectedIndex < 0 Then
            Return
        End If
        SelectedStation = SelectedTable.Rows(ComboBoxStation.SelectedIndex)
        FillFields()
    End Sub


    Private Sub LoadDB_Click(sender As Object, e As EventArgs) Handles LoadDB.Click
        'DB loading      
        Dim OpenFileDialog1 As New OpenFileDialog
        With OpenFileDialog1
            .Title = "Open File Dialog"
            .InitialDirectory = DBfilepath
            .Filter = FileFilter
            .FilterIndex = 2
            .RestoreDirectory = True
        End With

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

            ' A read error is reported and the current database is kept.
            Dim NewDB As New DataSet
            Try
                ReadXML(NewDB, OpenFileDialog1.FileName)
            Catch ex As Exception
                NewDB.Dispose()
                OpenFileDialog1.Dispose()
                MsgBox(ex.Message)
                Return
            End Try
            ' The old DataSet is disposed only after the new file has been read without error.
            If SelectedDB IsNot Nothing Then
                SelectedDB.Dispose()
            End If
            SelectedDB = NewDB
            DBfilepath = OpenFileDialog1.FileName
            getDBName()

            ' A file with no EarthStationDatabase table gets an empty one with the four columns
            ' read elsewhere, so later lookups by table and column name find them.
            If SelectedDB.Tables("EarthStationDatabase") Is Nothing Then
                SelectedDB.Tables.Add("EarthStationDatabase")

                SelectedDB.Tables("EarthStationDatabase").Columns.Add("ID")
                SelectedDB.Tables("EarthStationDatabase").Columns.Add("Longitude")
                SelectedDB.Tables("EarthStationDatabase").Columns.Add("Latitude")
                SelectedDB.Tables("EarthStationDatabase").Columns.Add("Altitude")

            End If

            SelectedTable = SelectedDB.Tables("EarthStationDatabase")
            NumberOfStations = SelectedTable.Rows.Count
            SelectedStation = Nothing

            FillComboBox()

        End If
        OpenFileDialog1.Dispose()

    End Sub
    Private Sub getDBName()
        ' For example, "C:\data\DBv2.ESdb" splits into three parts and the last one, "DBv2.ESdb",
        ' is kept; a path with no backslash, like the default one, yields itself.
        Dim parts() As String = DBfilepath.Split("\".ToCharArray())
        Dim length = parts.Count
        DBname = parts(length - 1)
    End Sub

    Private Sub OpenDefaultDB()
        Try
            'DB loading
            If SelectedDB IsNot Nothing Then
                SelectedDB.Dispose()
            End If
            SelectedDB = New DataSet
            ' This is a relative path, so it is resolved against the process's current working
            ' directory.
            DBfilepath = "DBv2.ESdb"
            getDBName()

            ReadXML(SelectedDB, DBfilepath)


            ' Unlike LoadDB_Click, no empty table is created here; if the file lacks this table,
            ' the Rows access throws and the empty catch ends loading before the combo box is
            ' rebuilt.
            SelectedTable = SelectedDB.Tables("EarthStationDatabase")
            NumberOfStations = SelectedTable.Rows.Count
            SelectedStation = Nothing

            FillComboBox()
        Catch ex As Exception


        End Try

    End Sub

    Private Sub OpenDB_Click(sender As Object, e As EventArgs) Handles OpenDB.Click

        ' The form only raises UserInteraction with "ESDB"; handling that request is left to
        ' whoever subscribes.
        RaiseEvent UserInteraction("ESDB")

    End Sub

    ''' <summary>
    ''' Rereads the file at DBfilepath, which LoadDB_Click, OpenDefaultDB or a caller through the
    ''' public field may have set, and swallows any error the same way OpenDefaultDB does.
    ''' </summary>
    Public Sub RefreshDB()
        Try
            'DB loading        
            If SelectedDB IsNot Nothing Then
                SelectedDB.Dispose()
            End If
            SelectedDB = New DataSet

            ' DBname is derived again because a caller may have changed the public DBfilepath
            ' since the last load.
            getDBName()

            ReadXML(SelectedDB, DBfilepath)

            SelectedTable = SelectedDB.Tables("EarthStationDatabase")
            NumberOfStations = SelectedTable.Rows.Count
            SelectedStation = Nothing

            FillComboBox()


        Catch ex As Exception


        End Try

    End Sub

End Class
